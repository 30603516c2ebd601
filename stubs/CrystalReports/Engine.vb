' A plain stand-in for the Crystal Reports renderer, which can't be had here (it is not rebuilt).
' This file holds the CrystalDecisions.CrystalReports.Engine members that ReportsLib (001) uses:
' ReportDocument with its Database.Tables, DataDefinition (parameter, sort and formula fields),
' PrintOptions, Export and PrintToPrinter.
'
' The report file ("*.rpt") read by ReportDocument.Load is a small XML file, the plainest form of
' a report layout:
'
'   <Report Title="Trial Balance">
'     <Table Name="RPTTRIALBALANCE" />                       the first table is the one read
'     <Table Name="NOMINAL" LinkFrom="RPTTRIALBALANCE.NominalCode" LinkTo="Code" />
'                                                            further tables are joined (left join)
'     <Field Table="RPTTRIALBALANCE" Name="Debit" Caption="Debit" Format="N2" Total="true" />
'                                                            the columns shown, in order
'     <Parameter Name="DateRange" Table="RPTX" Field="TransDate" Type="Date" />
'                                                            the column a parameter field filters
'     <Parameter Name="CutoffLimit" Table="RPTX" Field="Balance" Type="Number" Operator="&gt;=" />
'     <Parameter Name="Check1" Type="Boolean" Table="RPTX" Field="Balance" Operator="&lt;&gt;"
'                Value="0" Apply="WhenTrue" />               a tick that adds a fixed condition
'     <Parameter Name="SessionID" Table="RPTX" Field="SessionID" Type="Number" Ignore="0" Show="false" />
'     <Parameter Name="OrderType" />                         no column: shown in the heading only
'     <Select Table="RPTX" Field="Kind" Value="TRIALBALANCE" />  a condition always applied
'     <Sort Table="RPTTRIALBALANCE" Field="NominalCode" Descending="false" />
'     <Formula Name="SortByField" Table="RPTX" Field="Client" />
'   </Report>
'
' A range value filters Field between its start and end (a Date range takes whole days); a
' discrete value filters Field with Operator (default "="); an empty value, or one equal to
' Ignore, filters nothing. The heading shows the values set, unless Show="false". Tables are read through System.Data.SqlClient with the logon applied to
' them, at the location set on them (ReportsLib sets "<database>.dbo.<table>").

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Xml
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Implements IDisposable

        Private ReadOnly _database As New Database
        Private ReadOnly _dataDefinition As New DataDefinition
        Private ReadOnly _printOptions As New PrintOptions
        Private _fileName As String = ""
        Private _title As String = ""
        Private _savedData As ReportData
        Private _data As ReportData
        Friend SelectionFormula As String = ""

        Public ReadOnly Property Database As Database
            Get
                Return _database
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return _fileName
            End Get
        End Property

        Friend ReadOnly Property Title As String
            Get
                Return _title
            End Get
        End Property

        ''' <summary>Reads the report file (the XML form described at the top of this file).</summary>
        Public Sub Load(ByVal filename As String)
            Dim sPath As String = FindFile(filename)
            If sPath Is Nothing Then
                Throw New LoadSaveReportException("Load report failed: " & filename & " was not found.")
            End If
            ' The layout is read as XML. Crystal Reports' Load reads its binary .rpt format
            ' instead, so an .rpt file saved by the report designer fails here with
            ' LoadSaveReportException.
            Dim xDoc As New XmlDocument
            Try
                xDoc.Load(sPath)
            Catch ex As XmlException
                Throw New LoadSaveReportException("Load report failed: " & filename & " is not a report file. " & ex.Message)
            End Try

            _fileName = filename
            _database.Tables.Clear()
            _dataDefinition.Clear()
            _data = Nothing
            _savedData = Nothing

            Dim xRoot As XmlElement = xDoc.DocumentElement
            _title = Attr(xRoot, "Title")
            _printOptions.PaperOrientation = If(Attr(xRoot, "Orientation").ToLower = "landscape", 2, 1)

            For Each x As XmlElement In xRoot.ChildNodes.OfType(Of XmlElement)()
                Select Case x.Name
                    Case "Table"
                        Dim t As New Table(Attr(x, "Name"))
                        t.LinkFrom = Attr(x, "LinkFrom")
                        t.LinkTo = Attr(x, "LinkTo")
                        _database.Tables.Add(t)
                    Case "Field"
                        Dim f As DatabaseFieldDefinition = _database.Tables(Attr(x, "Table")).Fields(Attr(x, "Name"))
                        Dim c As New ReportColumn With {
                            .Field = f,
                            .Caption = If(Attr(x, "Caption") = "", f.Name, Attr(x, "Caption")),
                            .Format = Attr(x, "Format"),
                            .Total = Attr(x, "Total").ToLower = "true"}
                        _dataDefinition.Columns.Add(c)
                    Case "Parameter"
                        Dim p As New ParameterFieldDefinition(Attr(x, "Name"))
                        If Attr(x, "Field") <> "" Then p.Field = _database.Tables(Attr(x, "Table")).Fields(Attr(x, "Field"))
                        p.ValueType = Attr(x, "Type")
                        p.FilterOperator = If(Attr(x, "Operator") = "", "=", Attr(x, "Operator"))
                        p.FixedValue = x.GetAttributeNode("Value")?.Value
                        p.Apply = Attr(x, "Apply")
                        p.IgnoreValue = x.GetAttributeNode("Ignore")?.Value
                        p.Caption = If(Attr(x, "Caption") = "", p.Name, Attr(x, "Caption"))
                        p.Shown = Attr(x, "Show").ToLower <> "false"
                        _dataDefinition.ParameterFields.Add(p)
                    Case "Select"
                        Dim p As New ParameterFieldDefinition("")
                        p.Field = _database.Tables(Attr(x, "Table")).Fields(Attr(x, "Field"))
                        p.FilterOperator = If(Attr(x, "Operator") = "", "=", Attr(x, "Operator"))
                        p.CurrentValues.Add(New ParameterDiscreteValue With {.Value = Attr(x, "Value")})
                        _dataDefinition.Selections.Add(p)
                    Case "Sort"
                        Dim s As New SortField
                        s.Field = _database.Tables(Attr(x, "Table")).Fields(Attr(x, "Field"))
                        s.SortDirection = If(Attr(x, "Descending").ToLower = "true", SortDirection.DescendingOrder, SortDirection.AscendingOrder)
                        _dataDefinition.SortFields.Add(s)
                    Case "Formula"
                        Dim ff As New FormulaFieldDefinition(Attr(x, "Name"))
                        ff.Source = _database.Tables(Attr(x, "Table")).Fields(Attr(x, "Field"))
                        _dataDefinition.FormulaFields.Add(ff)
                    Case "SavedData"
                        _savedData = ReportData.FromXml(x)
                End Select
            Next
        End Sub

        ''' <summary>The path as given, or, where it isn't there as written, with / for \ and any case.</summary>
        Private Shared Function FindFile(ByVal sPath As String) As String
            If File.Exists(sPath) Then Return sPath
            Dim sAlt As String = sPath.Replace("\"c, "/"c)
            If File.Exists(sAlt) Then Return sAlt
            Dim sDir As String = Path.GetDirectoryName(sAlt)
            If sDir <> "" AndAlso Directory.Exists(sDir) Then
                For Each s As String In Directory.GetFiles(sDir)
                    If String.Equals(Path.GetFileName(s), Path.GetFileName(sAlt), StringComparison.OrdinalIgnoreCase) Then Return s
                Next
            End If
            Return Nothing
        End Function

        Private Shared Function Attr(ByVal x As XmlElement, ByVal sName As String) As String
            Return x.GetAttribute(sName)
        End Function

#Region "Reading the data"

        ''' <summary>The report's rows, read from its tables (once; Refresh reads them again).</summary>
        Friend Function GetData(Optional ByVal bRefresh As Boolean = False) As ReportData
            If _savedData IsNot Nothing Then Return _savedData
            If _data Is Nothing OrElse bRefresh Then _data = ReadData()
            Return _data
        End Function

        Private Function ReadData() As ReportData
            If _database.Tables.Count = 0 Then Throw New DataSourceException("The report has no tables.")
            Dim cmd As New SqlCommand
            Dim sb As New StringBuilder("SELECT ")
            Dim cols As List(Of ReportColumn) = _dataDefinition.Columns

            For i As Integer = 0 To cols.Count - 1
                If i > 0 Then sb.Append(", ")
                sb.Append(cols(i).Field.SqlName).Append(" AS c").Append(i)
            Next

            Dim tFirst As Table = _database.Tables(0)
            sb.Append(" FROM ").Append(tFirst.SqlLocation).Append(" AS ").Append(tFirst.Name)
            For i As Integer = 1 To _database.Tables.Count - 1
                Dim t As Table = _database.Tables(i)
                sb.Append(" LEFT JOIN ").Append(t.SqlLocation).Append(" AS ").Append(t.Name)
                sb.Append(" ON ").Append(t.LinkFrom).Append(" = ").Append(t.Name).Append(".").Append(t.LinkTo)
            Next

            Dim conds As New List(Of String)
            For Each p As ParameterFieldDefinition In _dataDefinition.Selections.Concat(_dataDefinition.ParameterFields)
                Dim sCond As String = p.Condition(cmd)
                If sCond <> "" Then conds.Add(sCond)
            Next
            ' The braces are stripped and the remaining text goes into the WHERE clause as SQL.
            ' Crystal Reports evaluates the selection formula in its own formula syntax, so here
            ' only a formula that is also valid SQL works.
            If SelectionFormula <> "" Then conds.Add(SelectionFormula.Replace("{", "").Replace("}", ""))
            If conds.Count > 0 Then sb.Append(" WHERE ").Append(String.Join(" AND ", conds))

            If _dataDefinition.SortFields.Count > 0 Then
                sb.Append(" ORDER BY ")
                For i As Integer = 0 To _dataDefinition.SortFields.Count - 1
                    Dim s As SortField = _dataDefinition.SortFields(i)
                    If i > 0 Then sb.Append(", ")
                    sb.Append(s.Field.SqlName)
                    If s.SortDirection = SortDirection.DescendingOrder Then sb.Append(" DESC")
                Next
            End If

            Dim data As New ReportData
            For Each c As ReportColumn In cols
                data.Captions.Add(c.Caption)
                data.RightAligned.Add(False)
            Next

            Using conn As New SqlConnection(tFirst.LogOnInfo.ConnectionInfo.ConnectionString())
                conn.Open()
                cmd.Connection = conn
                cmd.CommandText = sb.ToString()
                Dim totals(cols.Count - 1) As Decimal
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        Dim row(cols.Count - 1) As String
                        For i As Integer = 0 To cols.Count - 1
                            Dim v As Object = dr.GetValue(i)
                            row(i) = FormatValue(v, cols(i).Format)
                            If IsNumeric(v) AndAlso Not TypeOf v Is String AndAlso Not TypeOf v Is Boolean Then
                                data.RightAligned(i) = True
                                If cols(i).Total Then totals(i) += Convert.ToDecimal(v)
                            End If
                        Next
                        data.Rows.Add(row)
                    End While
                End Using
                If cols.Exists(Function(c) c.Total) Then
                    Dim row(cols.Count - 1) As String
                    For i As Integer = 0 To cols.Count - 1
                        If cols(i).Total Then
                            row(i) = FormatValue(totals(i), cols(i).Format)
                            data.RightAligned(i) = True
                        Else
                            row(i) = ""
                        End If
                    Next
                    row(0) = If(row(0) = "", "Total", row(0))
                    data.TotalRow = row
                End If
            End Using

            For Each p As ParameterFieldDefinition In _dataDefinition.ParameterFields
                Dim sText As String = If(p.Shown, p.DisplayText(), "")
                If sText <> "" Then data.Heading.Add(p.Caption & ": " & sText)
            Next
            Return data
        End Function

        Friend Shared Function FormatValue(ByVal v As Object, ByVal sFormat As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is DateTime Then
                Return CDate(v).ToString(If(sFormat = "", "d", sFormat), CultureInfo.CurrentCulture)
            End If
            If sFormat <> "" AndAlso TypeOf v Is IFormattable Then
                Return CType(v, IFormattable).ToString(sFormat, CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

#End Region

#Region "Export and print"

        ''' <summary>Writes the report's rows to the file in ExportDestinationOptions, in the format asked for.</summary>
        Public Sub Export(ByVal options As ExportOptions)
            ' Only a disk file destination is accepted here, unlike Crystal Reports, which also
            ' offers other destination types such as mail.
            If options Is Nothing OrElse options.ExportDestinationType <> ExportDestinationType.DiskFile OrElse Not TypeOf options.ExportDestinationOptions Is DiskFileDestinationOptions Then
                Throw New ExportException("Export needs a disk file destination.")
            End If
            Dim sFile As String = CType(options.ExportDestinationOptions, DiskFileDestinationOptions).DiskFileName
            Dim data As ReportData = GetData()
            ' Each format is written from the plain rows and title. Excel writes tab-separated
            ' UTF-8 text rather than a workbook, and PDF holds the text lines without the report's
            ' layout, unlike the files Crystal Reports renders.
            Select Case options.ExportFormatType
                Case ExportFormatType.CrystalReport
                    ' Writes the XML layout back with a SavedData element, rather than Crystal
                    ' Reports' binary .rpt. A later Load of that file returns the saved rows and
                    ' skips the database.
                    WriteReportFile(sFile, data)
                Case ExportFormatType.Excel, ExportFormatType.ExcelRecord
                    Dim bHeadings As Boolean = True
                    If TypeOf options.ExportFormatOptions Is ExcelFormatOptions Then bHeadings = CType(options.ExportFormatOptions, ExcelFormatOptions).ExcelTabHasColumnHeadings
                    File.WriteAllText(sFile, data.ToTabText(If(options.ExportFormatType = ExportFormatType.Excel, _title, Nothing), bHeadings), Encoding.UTF8)
                Case ExportFormatType.PortableDocFormat
                    File.WriteAllBytes(sFile, SimplePdf.Make(data.ToLines(_title), PrintOptions.PaperOrientation = 2))
                Case ExportFormatType.RichText, ExportFormatType.WordForWindows
                    File.WriteAllText(sFile, data.ToRtf(_title), Encoding.ASCII)
                Case Else
                    Throw New ExportException("Export format not supported.")
            End Select
        End Sub

        ''' <summary>The report file again, with the rows saved in it (a report "with saved data").</summary>
        Private Sub WriteReportFile(ByVal sFile As String, ByVal data As ReportData)
            Dim xDoc As New XmlDocument
            xDoc.Load(FindFile(_fileName))
            For Each xOld As XmlNode In xDoc.DocumentElement.SelectNodes("SavedData")
                xDoc.DocumentElement.RemoveChild(xOld)
            Next
            xDoc.DocumentElement.AppendChild(data.ToXml(xDoc))
            xDoc.Save(sFile)
        End Sub

        ''' <summary>Prints the report's rows on PrintOptions.PrinterName (the default printer when empty).</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            ' Prints the text lines from ToLines in an 8-point monospaced font, not the report's
            ' designed layout as Crystal Reports prints it. Pages before startPageN are laid out
            ' but left blank.
            Dim lines As List(Of String) = GetData().ToLines(_title)
            Using doc As New PrintDocument
                If PrintOptions.PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrintOptions.PrinterName
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                doc.PrinterSettings.Collate = collated
                If startPageN > 0 Then
                    doc.PrinterSettings.PrintRange = PrintRange.SomePages
                    doc.PrinterSettings.FromPage = startPageN
                    doc.PrinterSettings.ToPage = If(endPageN > 0, endPageN, 9999)
                End If
                doc.DefaultPageSettings.Landscape = (PrintOptions.PaperOrientation = 2)
                If PrintOptions.PaperSize <> 0 Then
                    For Each ps As PaperSize In doc.PrinterSettings.PaperSizes
                        If ps.RawKind = PrintOptions.PaperSize Then doc.DefaultPageSettings.PaperSize = ps : Exit For
                    Next
                End If
                doc.DocumentName = If(_title = "", Path.GetFileNameWithoutExtension(_fileName), _title)

                Dim iLine As Integer = 0
                Dim iPage As Integer = 0
                Using fnt As New Font(FontFamily.GenericMonospace, 8)
                    AddHandler doc.BeginPrint, Sub(s, e)
                                                   iLine = 0
                                                   iPage = 0
                                               End Sub
                    AddHandler doc.PrintPage, Sub(s, e)
                                                  iPage += 1
                                                  Dim y As Single = e.MarginBounds.Top
                                                  Dim h As Single = fnt.GetHeight(e.Graphics)
                                                  Dim bSkip As Boolean = startPageN > 0 AndAlso iPage < startPageN
                                                  While iLine < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                                                      If Not bSkip Then e.Graphics.DrawString(lines(iLine), fnt, Brushes.Black, e.MarginBounds.Left, y)
                                                      y += h
                                                      iLine += 1
                                                  End While
                                                  e.HasMorePages = iLine < lines.Count AndAlso Not (endPageN > 0 AndAlso iPage >= endPageN)
                                              End Sub
                    doc.Print()
                End Using
            End Using
        End Sub

#End Region

        Public Sub Close()
            ' Close only drops the cached rows; the loaded definition, tables and parameters stay
            ' in place. Crystal Reports' Close unloads the report.
            _data = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

#Region "Tables and fields"

    Public Class Database
        Private ReadOnly _tables As New Tables
        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits System.Collections.ObjectModel.Collection(Of Table)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Table
            Get
                For Each t As Table In Me
                    If String.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New InvalidArgumentException("Invalid table name: " & name)
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly _name As String
        Private _location As String
        Private _logOnInfo As New TableLogOnInfo
        Private ReadOnly _fields As New DatabaseFieldDefinitions
        Friend LinkFrom As String = ""
        Friend LinkTo As String = ""

        Friend Sub New(ByVal sName As String)
            _name = sName
            _location = sName
            _logOnInfo.TableName = sName
            _fields.Owner = Me
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>Where the table is read: "table", or "database.schema.table".</summary>
        Public Property Location As String
            Get
                Return _location
            End Get
            Set(ByVal value As String)
                _location = value
            End Set
        End Property

        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Return _logOnInfo
            End Get
        End Property

        Public Sub ApplyLogOnInfo(ByVal logonInfo As TableLogOnInfo)
            _logOnInfo = logonInfo
        End Sub

        Public ReadOnly Property Fields As DatabaseFieldDefinitions
            Get
                Return _fields
            End Get
        End Property

        ''' <summary>The location as SQL: its non-empty dot-separated parts.</summary>
        Friend ReadOnly Property SqlLocation As String
            Get
                Return String.Join(".", _location.Split("."c).Where(Function(s) s <> ""))
            End Get
        End Property
    End Class

    Public MustInherit Class FieldDefinition
        Public MustOverride ReadOnly Property Name As String
        Friend MustOverride ReadOnly Property SqlName As String
    End Class

    Public Class DatabaseFieldDefinition
        Inherits FieldDefinition
        Private ReadOnly _table As Table
        Private ReadOnly _name As String

        Friend Sub New(ByVal t As Table, ByVal sName As String)
            _table = t
            _name = sName
        End Sub

        Public Overrides ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property TableName As String
            Get
                Return _table.Name
            End Get
        End Property

        Friend Overrides ReadOnly Property SqlName As String
            Get
                Return _table.Name & "." & _name
            End Get
        End Property
    End Class

    ''' <summary>The fields of a table: any column of it can be named (for a sort or a filter).</summary>
    Public Class DatabaseFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of DatabaseFieldDefinition)
        Friend Owner As Table

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As DatabaseFieldDefinition
            Get
                For Each f As DatabaseFieldDefinition In Me
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Dim fNew As New DatabaseFieldDefinition(Owner, name)
                Add(fNew)
                Return fNew
            End Get
        End Property
    End Class

    ''' <summary>A formula field; here a formula names one column.</summary>
    Public Class FormulaFieldDefinition
        Inherits FieldDefinition
        Private ReadOnly _name As String
        Friend Source As FieldDefinition

        Friend Sub New(ByVal sName As String)
            _name = sName
        End Sub

        Public Overrides ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Friend Overrides ReadOnly Property SqlName As String
            Get
                Return Source.SqlName
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of FormulaFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                For Each f As FormulaFieldDefinition In Me
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Throw New InvalidArgumentException("Invalid formula field name: " & name)
            End Get
        End Property
    End Class

    Public Enum SortDirection
        AscendingOrder = 0
        DescendingOrder = 1
    End Enum

    Public Class SortField
        Public Property Field As FieldDefinition
        Public Property SortDirection As SortDirection = SortDirection.AscendingOrder
    End Class

    Public Class SortFields
        Inherits System.Collections.ObjectModel.Collection(Of SortField)
    End Class

    Friend Class ReportColumn
        Public Field As DatabaseFieldDefinition
        Public Caption As String
        Public Format As String
        Public Total As Boolean
    End Class

#End Region

#Region "Parameters"

    Public Class DataDefinition
        Private ReadOnly _parameterFields As New ParameterFieldDefinitions
        Private ReadOnly _sortFields As New SortFields
        Private ReadOnly _formulaFields As New FormulaFieldDefinitions
        Friend ReadOnly Columns As New List(Of ReportColumn)
        Friend ReadOnly Selections As New List(Of ParameterFieldDefinition)

        Public ReadOnly Property ParameterFields As ParameterFieldDefinitions
            Get
                Return _parameterFields
            End Get
        End Property

        Public ReadOnly Property SortFields As SortFields
            Get
                Return _sortFields
            End Get
        End Property

        Public ReadOnly Property FormulaFields As FormulaFieldDefinitions
            Get
                Return _formulaFields
            End Get
        End Property

        Friend Sub Clear()
            _parameterFields.Clear()
            _sortFields.Clear()
            _formulaFields.Clear()
            Columns.Clear()
            Selections.Clear()
        End Sub
    End Class

    Public Class ParameterFieldDefinitions
        Inherits System.Collections.ObjectModel.Collection(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                For Each p As ParameterFieldDefinition In Me
                    If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Throw New InvalidArgumentException("Invalid parameter field name: " & name)
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Private ReadOnly _name As String
        Private _currentValues As New ParameterValues
        Friend Field As DatabaseFieldDefinition
        Friend ValueType As String = ""
        Friend FilterOperator As String = "="
        Friend FixedValue As String
        Friend Apply As String = ""
        Friend IgnoreValue As String
        Friend Caption As String = ""
        Friend Shown As Boolean = True

        Friend Sub New(ByVal sName As String)
            _name = sName
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property ParameterFieldName As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property CurrentValues As ParameterValues
            Get
                Return _currentValues
            End Get
        End Property

        Public Sub ApplyCurrentValues(ByVal values As ParameterValues)
            If values IsNot _currentValues Then
                _currentValues = New ParameterValues
                For Each v As ParameterValue In values
                    _currentValues.Add(v)
                Next
            End If
        End Sub

        ''' <summary>The value as the type the report file gives (Date, Number, Boolean, String).</summary>
        Private Function Typed(ByVal v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            Select Case ValueType.ToLower
                Case "date"
                    Dim d As DateTime = If(TypeOf v Is DateTime, CDate(v), DateTime.Parse(CStr(v), CultureInfo.CurrentCulture))
                    If d < New DateTime(1753, 1, 1) Then d = New DateTime(1753, 1, 1)
                    If d > New DateTime(9999, 12, 30) Then d = New DateTime(9999, 12, 30)
                    Return d
                Case "number"
                    If TypeOf v Is String AndAlso CStr(v).Trim = "" Then Return Nothing
                    Return Convert.ToDouble(v, CultureInfo.CurrentCulture)
                Case "boolean"
                    Return Convert.ToBoolean(v)
                Case Else
                    Return If(TypeOf v Is String, v, Convert.ToString(v, CultureInfo.CurrentCulture))
            End Select
        End Function

        Private Function IsEmpty(ByVal v As Object) As Boolean
            If v Is Nothing Then Return True
            If TypeOf v Is String AndAlso CStr(v) = "" Then Return True
            If IgnoreValue IsNot Nothing AndAlso String.Equals(Convert.ToString(v, CultureInfo.InvariantCulture), IgnoreValue, StringComparison.OrdinalIgnoreCase) Then Return True
            Return False
        End Function

        Private Function AddParam(ByVal cmd As SqlCommand, ByVal v As Object) As String
            Dim sName As String = "@p" & cmd.Parameters.Count
            Dim p As New SqlParameter(sName, v)
            If TypeOf v Is DateTime Then p.SqlDbType = SqlDbType.DateTime
            If TypeOf v Is String Then p.SqlDbType = SqlDbType.NVarChar
            cmd.Parameters.Add(p)
            Return sName
        End Function

        ''' <summary>The record-selection condition this parameter's values give ("" for none).</summary>
        Friend Function Condition(ByVal cmd As SqlCommand) As String
            If Field Is Nothing Then Return ""
            Dim conds As New List(Of String)
            For Each pv As ParameterValue In _currentValues
                If TypeOf pv Is ParameterRangeValue Then
                    Dim r As ParameterRangeValue = CType(pv, ParameterRangeValue)
                    Dim oFrom As Object = Typed(r.StartValue)
                    Dim oTo As Object = Typed(r.EndValue)
                    Dim parts As New List(Of String)
                    If r.LowerBoundType <> RangeBoundType.NoBound AndAlso Not IsEmpty(oFrom) Then
                        parts.Add(Field.SqlName & If(r.LowerBoundType = RangeBoundType.BoundInclusive, " >= ", " > ") & AddParam(cmd, oFrom))
                    End If
                    If r.UpperBoundType <> RangeBoundType.NoBound AndAlso Not IsEmpty(oTo) Then
                        If TypeOf oTo Is DateTime AndAlso CDate(oTo).TimeOfDay = TimeSpan.Zero AndAlso r.UpperBoundType = RangeBoundType.BoundInclusive AndAlso CDate(oTo).Year < 9999 Then
                            ' a date range takes the whole of its last day
                            parts.Add(Field.SqlName & " < " & AddParam(cmd, CDate(oTo).AddDays(1)))
                        Else
                            parts.Add(Field.SqlName & If(r.UpperBoundType = RangeBoundType.BoundInclusive, " <= ", " < ") & AddParam(cmd, oTo))
                        End If
                    End If
                    If parts.Count > 0 Then conds.Add("(" & String.Join(" AND ", parts) & ")")
                ElseIf TypeOf pv Is ParameterDiscreteValue Then
                    Dim v As Object = Typed(CType(pv, ParameterDiscreteValue).Value)
                    If IsEmpty(v) Then Continue For
                    If Apply <> "" Then
                        ' a tick that adds a fixed condition when it is (or isn't) set
                        Dim bSet As Boolean = Convert.ToBoolean(v)
                        If (Apply.ToLower = "whentrue") <> bSet Then Continue For
                        conds.Add(Field.SqlName & " " & FilterOperator & " " & AddParam(cmd, FixedValue))
                    Else
                        conds.Add(Field.SqlName & " " & FilterOperator & " " & AddParam(cmd, v))
                    End If
                End If
            Next
            If conds.Count = 0 Then Return ""
            Return "(" & String.Join(" OR ", conds) & ")"
        End Function

        ''' <summary>The values as the report heading shows them ("" when none is set).</summary>
        Friend Function DisplayText() As String
            Dim parts As New List(Of String)
            For Each pv As ParameterValue In _currentValues
                If TypeOf pv Is ParameterRangeValue Then
                    Dim r As ParameterRangeValue = CType(pv, ParameterRangeValue)
                    parts.Add(Show(r.StartValue) & " to " & Show(r.EndValue))
                ElseIf TypeOf pv Is ParameterDiscreteValue Then
                    Dim s As String = Show(CType(pv, ParameterDiscreteValue).Value)
                    If s <> "" Then parts.Add(s)
                End If
            Next
            Return String.Join(", ", parts)
        End Function

        Private Function Show(ByVal v As Object) As String
            Try
                Dim o As Object = Typed(v)
                If TypeOf o Is DateTime Then Return CDate(o).ToString("d", CultureInfo.CurrentCulture)
                Return Convert.ToString(o, CultureInfo.CurrentCulture)
            Catch
                Return Convert.ToString(v, CultureInfo.CurrentCulture)
            End Try
        End Function
    End Class

#End Region

    Public Class PrintOptions
        Public Property PrinterName As String = ""
        ''' <summary>The paper's raw kind (System.Drawing.Printing.PaperSize.RawKind); 0 = the printer's default.</summary>
        Public Property PaperSize As Integer
        Public Property PaperSource As Integer
        ''' <summary>1 = portrait, 2 = landscape.</summary>
        Public Property PaperOrientation As Integer = 1
    End Class

#Region "Exceptions"

    Public Class EngineException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class LoadSaveReportException
        Inherits EngineException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class InvalidArgumentException
        Inherits EngineException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class DataSourceException
        Inherits EngineException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ExportException
        Inherits EngineException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

#End Region

End Namespace
