' A plain stand-in for the Crystal Reports renderer, which can't be had here (it is not rebuilt).
' This file holds the rows a report read (as the report shows them) and writes them out: as text
' lines (printing), tab-separated text (Excel), RTF (Word/RTF) and a plain one-font PDF.

Imports System.IO
Imports System.Text
Imports System.Xml

Namespace CrystalDecisions.CrystalReports.Engine

    Friend Class ReportData
        Public ReadOnly Heading As New List(Of String)
        Public ReadOnly Captions As New List(Of String)
        Public ReadOnly RightAligned As New List(Of Boolean)
        Public ReadOnly Rows As New List(Of String())
        Public TotalRow As String()

        Private Function Widths() As Integer()
            Dim w(Captions.Count - 1) As Integer
            For i As Integer = 0 To Captions.Count - 1
                w(i) = Captions(i).Length
                For Each r As String() In AllRows()
                    w(i) = Math.Max(w(i), r(i).Length)
                Next
                w(i) = Math.Min(w(i), 40)
            Next
            Return w
        End Function

        Private Iterator Function AllRows() As IEnumerable(Of String())
            For Each r As String() In Rows
                Yield r
            Next
            If TotalRow IsNot Nothing Then Yield TotalRow
        End Function

        Private Function Line(ByVal cells As String(), ByVal w As Integer()) As String
            Dim sb As New StringBuilder
            For i As Integer = 0 To cells.Length - 1
                Dim s As String = If(cells(i).Length > w(i), cells(i).Substring(0, w(i)), cells(i))
                If i > 0 Then sb.Append("  ")
                sb.Append(If(RightAligned(i), s.PadLeft(w(i)), s.PadRight(w(i))))
            Next
            Return sb.ToString().TrimEnd()
        End Function

        ''' <summary>The report as lines of fixed-width text.</summary>
        Public Function ToLines(ByVal sTitle As String) As List(Of String)
            Dim w As Integer() = Widths()
            Dim lines As New List(Of String)
            If sTitle <> "" Then lines.Add(sTitle)
            lines.AddRange(Heading)
            lines.Add("")
            lines.Add(Line(Captions.ToArray(), w))
            Dim sRule As String = New String("-"c, Math.Max(1, w.Sum() + 2 * Math.Max(0, w.Length - 1)))
            lines.Add(sRule)
            For Each r As String() In Rows
                lines.Add(Line(r, w))
            Next
            If TotalRow IsNot Nothing Then
                lines.Add(sRule)
                lines.Add(Line(TotalRow, w))
            End If
            lines.Add("")
            lines.Add(Rows.Count & " record(s)")
            Return lines
        End Function

        Public Function ToTabText(ByVal sTitle As String, ByVal bHeadings As Boolean) As String
            Dim sb As New StringBuilder
            If sTitle IsNot Nothing Then
                sb.AppendLine(sTitle)
                For Each s As String In Heading
                    sb.AppendLine(s)
                Next
                sb.AppendLine()
            End If
            If bHeadings Then sb.AppendLine(String.Join(vbTab, Captions))
            For Each r As String() In Rows
                sb.AppendLine(String.Join(vbTab, r))
            Next
            If TotalRow IsNot Nothing AndAlso sTitle IsNot Nothing Then sb.AppendLine(String.Join(vbTab, TotalRow))
            Return sb.ToString()
        End Function

        Public Function ToRtf(ByVal sTitle As String) As String
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs16 ")
            For Each s As String In ToLines(sTitle)
                For Each c As Char In s
                    Select Case c
                        Case "\"c, "{"c, "}"c
                            sb.Append("\"c).Append(c)
                        Case Else
                            If AscW(c) < 128 Then sb.Append(c) Else sb.Append("\u").Append(CShort(AscW(c) And &HFFFF).ToString()).Append("?")
                    End Select
                Next
                sb.AppendLine("\par")
            Next
            sb.Append("}")
            Return sb.ToString()
        End Function

        Public Function ToXml(ByVal xDoc As XmlDocument) As XmlElement
            Dim x As XmlElement = xDoc.CreateElement("SavedData")
            Dim add = Sub(sName As String, cells As IEnumerable(Of String))
                          Dim xr As XmlElement = xDoc.CreateElement(sName)
                          For Each s As String In cells
                              xr.AppendChild(xDoc.CreateElement("V")).InnerText = s
                          Next
                          x.AppendChild(xr)
                      End Sub
            For Each s As String In Heading
                x.AppendChild(xDoc.CreateElement("Heading")).InnerText = s
            Next
            add("Captions", Captions)
            add("Align", RightAligned.Select(Function(b) If(b, "R", "L")))
            For Each r As String() In Rows
                add("Row", r)
            Next
            If TotalRow IsNot Nothing Then add("Total", TotalRow)
            Return x
        End Function

        Public Shared Function FromXml(ByVal x As XmlElement) As ReportData
            Dim d As New ReportData
            For Each xr As XmlElement In x.ChildNodes.OfType(Of XmlElement)()
                Dim cells As String() = xr.ChildNodes.OfType(Of XmlElement)().Select(Function(v) v.InnerText).ToArray()
                Select Case xr.Name
                    Case "Heading" : d.Heading.Add(xr.InnerText)
                    Case "Captions" : d.Captions.AddRange(cells)
                    Case "Align" : d.RightAligned.AddRange(cells.Select(Function(s) s = "R"))
                    Case "Row" : d.Rows.Add(cells)
                    Case "Total" : d.TotalRow = cells
                End Select
            Next
            Return d
        End Function
    End Class

    ''' <summary>A PDF of text lines in one fixed-width font (Courier), paged.</summary>
    Friend Class SimplePdf

        Public Shared Function Make(ByVal lines As List(Of String), ByVal bLandscape As Boolean) As Byte()
            Dim w As Integer = If(bLandscape, 842, 595)
            Dim h As Integer = If(bLandscape, 595, 842)
            Const iFont As Integer = 8
            Const iLead As Integer = 10
            Dim perPage As Integer = (h - 72) \ iLead
            Dim pages As New List(Of List(Of String))
            For i As Integer = 0 To Math.Max(0, lines.Count - 1) Step perPage
                pages.Add(lines.Skip(i).Take(perPage).ToList())
            Next

            Dim objs As New List(Of String)
            ' 1 catalog, 2 pages, 3 font, then a page and its content for each page
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As New StringBuilder
            For p As Integer = 0 To pages.Count - 1
                kids.Append(4 + 2 * p).Append(" 0 R ")
            Next
            objs.Add("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count & " >>")
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            For p As Integer = 0 To pages.Count - 1
                Dim sb As New StringBuilder
                sb.Append("BT /F1 ").Append(iFont).Append(" Tf ").Append(iLead).Append(" TL 36 ").Append(h - 36 - iFont).Append(" Td")
                For Each s As String In pages(p)
                    sb.Append(" (").Append(Escape(s)).Append(") Tj T*")
                Next
                sb.Append(" ET")
                Dim sContent As String = sb.ToString()
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objs.Add("<< /Length " & Latin1(sContent).Length & " >>" & vbLf & "stream" & vbLf & sContent & vbLf & "endstream")
            Next

            Using ms As New MemoryStream
                Dim write = Sub(s As String)
                                Dim b As Byte() = Latin1(s)
                                ms.Write(b, 0, b.Length)
                            End Sub
                write("%PDF-1.4" & vbLf)
                Dim offsets As New List(Of Long)
                For i As Integer = 0 To objs.Count - 1
                    offsets.Add(ms.Position)
                    write((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = ms.Position
                write("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o As Long In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Return ms.ToArray()
            End Using
        End Function

        Private Shared Function Escape(ByVal s As String) As String
            Return s.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
        End Function

        ''' <summary>The text as single bytes (WinAnsi: the euro sign has its own code; other characters past 255 become "?").</summary>
        Private Shared Function Latin1(ByVal s As String) As Byte()
            Dim b(s.Length - 1) As Byte
            For i As Integer = 0 To s.Length - 1
                Dim c As Integer = AscW(s(i))
                b(i) = CByte(If(c = &H20AC, &H80, If(c < 256, c, AscW("?"c))))
            Next
            Return b
        End Function
    End Class

End Namespace
