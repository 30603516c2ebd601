' Plain stand-in for Microsoft Excel automation (Microsoft.Office.Interop.Excel); no COM here.
' A workbook keeps its cells in memory, and SaveAs writes the first sheet to the named file as
' tab-separated text, one sheet row to a line (the form Excel itself opens as a text workbook).
' Only the members the program calls are present.
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlSaveAsAccessMode
        xlNoChange = 1
        xlShared = 2
        xlExclusive = 3
    End Enum

    Public Class Application
        Private ReadOnly mobjWorkbooks As Workbooks

        Public Sub New()
            mobjWorkbooks = New Workbooks(Me)
        End Sub

        ''' <summary>Number of sheets Workbooks.Add gives a new workbook.</summary>
        Public Property SheetsInNewWorkbook As Integer = 1

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return mobjWorkbooks
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return mobjWorkbooks.Active
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return ActiveWorkbook.Worksheets
            End Get
        End Property

        ''' <summary>The cells of the active sheet of the active workbook.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return ActiveWorkbook.ActiveSheet.Cells
            End Get
        End Property

        ''' <summary>Ends the session; unsaved workbooks are dropped.</summary>
        Public Sub Quit()
            mobjWorkbooks.CloseAll()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly mobjApplication As Application
        Private ReadOnly mcolBooks As New List(Of Workbook)

        Friend Sub New(ByVal objApplication As Application)
            mobjApplication = objApplication
        End Sub

        Friend Property Active As Workbook

        Public ReadOnly Property Count As Integer
            Get
                Return mcolBooks.Count
            End Get
        End Property

        ''' <summary>Adds an empty workbook, which becomes the active one.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            ' The Template argument is ignored in this stub, whereas Excel bases the new workbook
            ' on the given template file. A SheetsInNewWorkbook below 1 is raised to 1 here, so
            ' the new workbook always has at least one sheet.
            Dim objBook As New Workbook(Me, Math.Max(1, mobjApplication.SheetsInNewWorkbook))
            mcolBooks.Add(objBook)
            Active = objBook
            Return objBook
        End Function

        Friend Sub Remove(ByVal objBook As Workbook)
            mcolBooks.Remove(objBook)
            If Active Is objBook Then Active = If(mcolBooks.Count > 0, mcolBooks(mcolBooks.Count - 1), Nothing)
        End Sub

        Friend Sub CloseAll()
            mcolBooks.Clear()
            Active = Nothing
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly mobjOwner As Workbooks
        Private ReadOnly mobjSheets As Sheets

        Friend Sub New(ByVal objOwner As Workbooks, ByVal iSheets As Integer)
            mobjOwner = objOwner
            mobjSheets = New Sheets(Me)
            For i As Integer = 1 To iSheets
                mobjSheets.List.Add(New Worksheet(Me, "Sheet" & i))
            Next
            ActiveSheet = mobjSheets.List(0)
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return mobjSheets
            End Get
        End Property

        Public Property ActiveSheet As Worksheet

        Public Property FullName As String

        ''' <summary>
        ''' Writes the first sheet to Filename as tab-separated text: rows 1 to the last used row,
        ''' columns 1 to the last used column. A value holding a tab, quote or line break is quoted.
        ''' </summary>
        Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing,
                          Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                          Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing,
                          Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                          Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                          Optional ByVal Local As Object = Nothing)
            ' FileFormat, Password, AccessMode and the other options are ignored in this stub,
            ' whereas Excel honours them.
            Dim sFile As String = CStr(Filename)
            Dim objSheet As Worksheet = mobjSheets.List(0)
            Dim sbText As New StringBuilder
            For iRow As Integer = 1 To objSheet.LastRow
                For iCol As Integer = 1 To objSheet.LastColumn
                    If iCol > 1 Then sbText.Append(vbTab)
                    sbText.Append(QuoteValue(objSheet.GetValue(iRow, iCol)))
                Next
                sbText.Append(vbCrLf)
            Next
            File.WriteAllText(sFile, sbText.ToString, Encoding.UTF8)
            FullName = sFile
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
            ' When SaveChanges is omitted or False, this stub closes without saving or asking,
            ' whereas Excel, with alerts on, asks before discarding unsaved changes.
            If SaveChanges IsNot Nothing AndAlso Not TypeOf SaveChanges Is System.Reflection.Missing AndAlso CBool(SaveChanges) Then
                SaveAs(If(Filename Is Nothing OrElse TypeOf Filename Is System.Reflection.Missing, FullName, Filename))
            End If
            mobjOwner.Remove(Me)
        End Sub

        Private Shared Function QuoteValue(ByVal objValue As Object) As String
            Dim sValue As String = If(objValue Is Nothing, "", objValue.ToString)
            If sValue.IndexOfAny(New Char() {ControlChars.Tab, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                Return """" & sValue.Replace("""", """""") & """"
            End If
            Return sValue
        End Function
    End Class

    Public Class Sheets
        Private ReadOnly mobjBook As Workbook
        Friend ReadOnly List As New List(Of Worksheet)

        Friend Sub New(ByVal objBook As Workbook)
            mobjBook = objBook
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ''' <summary>A sheet by its 1-based position or by its name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then
                    ' An unknown sheet name gives Nothing in this stub, whereas Excel raises a
                    ' subscript-out-of-range error.
                    Return List.Find(Function(s) String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                End If
                Return List(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly mobjBook As Workbook
        Private ReadOnly mcolValues As New Dictionary(Of Long, Object)

        Friend Sub New(ByVal objBook As Workbook, ByVal sName As String)
            mobjBook = objBook
            Name = sName
        End Sub

        Public Property Name As String
        Friend Property LastRow As Integer
        Friend Property LastColumn As Integer

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1)
            End Get
        End Property

        ''' <summary>Makes this the active sheet of its workbook.</summary>
        Public Sub [Select](Optional ByVal Replace As Object = Nothing)
            mobjBook.ActiveSheet = Me
        End Sub

        Friend Function GetValue(ByVal iRow As Integer, ByVal iCol As Integer) As Object
            Dim objValue As Object = Nothing
            mcolValues.TryGetValue(CLng(iRow) << 20 Or iCol, objValue)
            Return objValue
        End Function

        Friend Sub SetValue(ByVal iRow As Integer, ByVal iCol As Integer, ByVal objValue As Object)
            mcolValues(CLng(iRow) << 20 Or iCol) = objValue
            LastRow = Math.Max(LastRow, iRow)
            LastColumn = Math.Max(LastColumn, iCol)
        End Sub
    End Class

    ''' <summary>One cell of a sheet; Cells(row, column) reaches the others from it.</summary>
    Public Class Range
        Private ReadOnly mobjSheet As Worksheet
        Private ReadOnly miRow As Integer
        Private ReadOnly miColumn As Integer

        Friend Sub New(ByVal objSheet As Worksheet, ByVal iRow As Integer, ByVal iColumn As Integer)
            mobjSheet = objSheet
            miRow = iRow
            miColumn = iColumn
        End Sub

        ''' <summary>The cell RowIndex rows and ColumnIndex columns from this one, 1-based as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
            Get
                ' With ColumnIndex omitted, this stub moves RowIndex - 1 rows down in the same
                ' column, so Cells(2) is A2. Excel instead counts a single index across the row
                ' first, so Cells(2) is B1.
                Return New Range(mobjSheet, miRow + CInt(RowIndex) - 1, miColumn + If(ColumnIndex Is Nothing, 1, CInt(ColumnIndex)) - 1)
            End Get
        End Property

        Public Property Value As Object
            Get
                Return mobjSheet.GetValue(miRow, miColumn)
            End Get
            Set(ByVal value As Object)
                mobjSheet.SetValue(miRow, miColumn, value)
            End Set
        End Property
    End Class

End Namespace
