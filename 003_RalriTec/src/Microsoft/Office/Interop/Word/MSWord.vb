Option Strict On
Option Explicit On
Imports RalriTec
Imports Microsoft.Office.Interop
Namespace Global.Microsoft.Office.Interop.Word
''' <summary>
''' TypeIdentifier pairs the scope GUID with the full name, which the enclosing namespace
''' reproduces, so the runtime treats this enum as Word's own type; keep both exactly as written.
''' </summary>
<global.System.Runtime.InteropServices.Guid("4EDBFF52-62D3-38CC-99D1-0FFEF9BCAD4A")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute("00020905-0000-0000-c000-000000000046", "Microsoft.Office.Interop.Word.WdMovementType")> _
Public Enum WdMovementType
    ''' <summary>
    ''' Values are passed to Word as plain integers and must equal Word's constants; EndOf takes
    ''' them as its Extend argument.
    ''' </summary>
    wdMove = 0
    wdExtend = 1
End Enum

<global.System.Runtime.InteropServices.Guid("739A8B0A-D71D-3C99-84FF-1E3440263312")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute("00020905-0000-0000-c000-000000000046", "Microsoft.Office.Interop.Word.WdReplace")> _
Public Enum WdReplace
    ''' <summary>
    ''' Word reads these numbers directly, so reordering or renumbering changes which replace mode
    ''' runs.
    ''' </summary>
    wdReplaceNone = 0
    wdReplaceOne = 1
    wdReplaceAll = 2
End Enum

''' <summary>
''' Embedded interfaces are matched to Word by the Guid attribute, which must be Word's interface
''' ID; a wrong value makes the cast from a Word object fail at run time.
''' </summary>
<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Reflection.DefaultMemberAttribute("Name")> _
<global.System.Runtime.InteropServices.Guid("00020970-0000-0000-C000-000000000046")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
Public Interface _Application

    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    ReadOnly Property Name() As String
    ' Summary:
    '     Returns a Documents collection that represents all open Word documents.
    ' Returns:
    '     Returns a Documents object that represents all open Word documents.
    <global.System.Runtime.InteropServices.DispIdAttribute(6)> _
    ReadOnly Property Documents() As Word.Documents
    '
    ' Summary:
    '     Returns a Selection object that represents the active selection. Each document
    '     window and pane has one selection, which can be active only in the active document
    '     window.
    '
    ' Returns:
    '     Returns a Selection object that represents the active window's selection. Returns
    '     Nothing if there's no Word document open or if there are no windows open.
    <global.System.Runtime.InteropServices.DispIdAttribute(5)> _
    ReadOnly Property Selection() As Word.Selection

    ''' <summary>
    ''' Omitted Optional Object arguments are passed as Missing, so Word falls back to its own
    ''' defaults; under Option Strict, supply values as Object.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(1105)> _
    Sub Quit(<global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef SaveChanges As Object, _
             <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef OriginalFormat As Object, _
             <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef RouteDocument As Object)

End Interface

<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Reflection.DefaultMemberAttribute("Text")> _
<global.System.Runtime.InteropServices.Guid("00020975-0000-0000-C000-000000000046")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
Public Interface Selection

    ' Summary:
    '     Returns or sets the contents of the specified object as a string.
    ' Returns:
    '     The text of the selection or range.
    '
    ' Remarks:
    '     The Text property returns the text of the selection or range with the following
    '     restrictions: Microsoft Word returns invisible characters as they appear on the
    '     screen, with a single character for a hidden space; multiple-character graphical
    '     symbols, fields, and footnote reference marks are returned as a single character.
    '     Microsoft Word ANSI characters are returned as ANSI.
    '
    '     Setting the Text property replaces the selection or range with the specified
    '     text and adjusts its borders to cover the new text.
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    Property Text() As String

    <global.System.Runtime.InteropServices.DispIdAttribute(400)> _
    ReadOnly Property Range() As Word.Range

    ''' <summary>
    ''' Moves or extends the selection end to the end of Unit and returns how many characters it
    ''' moved; 0 means it was already there.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(108)> _
    Function EndOf(<global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> _
                   ByRef Unit As Object, _
                   <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef Extend As Object) As Integer

End Interface

''' <summary>
''' After InsertAfter or InsertParagraphAfter the range grows to include the inserted text, so a
''' chain of calls keeps appending at the new end.
''' </summary>
<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Reflection.DefaultMemberAttribute("Text")> _
<global.System.Runtime.InteropServices.Guid("0002095E-0000-0000-C000-000000000046")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
Public Interface Range
    '
    ' Summary:
    '     Returns or sets the contents of the specified object as a string.
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    Property Text() As String
    '
    ' Summary:
    '     Returns a Font object that you use to format the font of a range of characters.
    <global.System.Runtime.InteropServices.DispIdAttribute(5)> _
    Property Font() As Word.Font
    '
    ' Summary:
    '     Returns or sets paragraph formatting for the specified range or object.
    <global.System.Runtime.InteropServices.DispIdAttribute(1102)> _
    Property ParagraphFormat() As Word.ParagraphFormat
    '
    ' Summary:
    '     Inserts the specified text at the end of the specified object.
    '
    ' Parameters:
    '   Text:
    '     The text to insert.
    <global.System.Runtime.InteropServices.DispIdAttribute(104)> _
    Sub InsertAfter(<global.System.Runtime.InteropServices.InAttribute()> ByVal Text As String)
    '
    ' Summary:
    '     Inserts a paragraph mark at the end of the specified Range or Selection.
    <global.System.Runtime.InteropServices.DispIdAttribute(161)> _
    Sub InsertParagraphAfter()
End Interface
''' <summary>
''' Represents a single table.
''' </summary>
''' <remarks>
'''</remarks>
<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Runtime.InteropServices.Guid("00020951-0000-0000-C000-000000000046")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
<global.System.Reflection.DefaultMemberAttribute("Range")> _
Public Interface Table
    ''' <summary>
    ''' Cell indices start at 1; a row or column outside the table raises a COMException instead of
    ''' returning Nothing, and merged cells can leave some positions absent.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    ReadOnly Property Range() As Word.Range
    '
    ' Summary:
    '     Returns a Cell object that represents a cell in the table.
    '
    ' Parameters:
    '   Row:
    '     The row index.
    '
    '   Column:
    '     The column index.
    '
    ' Returns:
    '     Returns a Cell object that represents the specified cell in the table.
    <global.System.Runtime.InteropServices.DispIdAttribute(17)> _
    Function [Cell](<global.System.Runtime.InteropServices.InAttribute()> ByVal Row As Integer, <global.System.Runtime.InteropServices.InAttribute()> ByVal Column As Integer) As Word.Cell
End Interface
''' <summary>
''' Represents a cell in a table.
''' </summary>
''' <remarks>
'''Each cell in a table belongs to a row and a column.</remarks>
<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
<global.System.Reflection.DefaultMemberAttribute("Range")> _
<global.System.Runtime.InteropServices.Guid("0002094E-0000-0000-C000-000000000046")> _
Public Interface Cell
    ''' <summary>
    ''' Text read from a cell range ends with Chr(13) &amp; Chr(7), the end-of-cell marker; strip
    ''' those two characters before comparing contents.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    ReadOnly Property Range() As Word.Range

    ''' <summary>
    ''' Width is in points, as a Single; setting it on one cell can leave other cells in the column
    ''' at their old width.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(6)> _
    Property Width() As Single
End Interface

''' <summary>
''' Inheriting IEnumerable lets For Each walk the open documents.
''' </summary>
<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
<global.System.Runtime.InteropServices.Guid("0002096C-0000-0000-C000-000000000046")> _
Public Interface Documents
    Inherits System.Collections.IEnumerable

    ''' <summary>
    ''' Index accepts a 1-based position or a document name; an unknown name or an index beyond the
    ''' open documents raises a COMException.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    Default ReadOnly Property Item(<global.System.Runtime.InteropServices.InAttribute()> ByVal Index As Object) As Word.Document

    ''' <summary>
    ''' FileName must be supplied, boxed as Object; every other argument may be omitted, leaving
    ''' Word's defaults in force, such as ReadOnly False.
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(19)> _
    Function Open(<global.System.Runtime.InteropServices.InAttribute()> ByRef FileName As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef ConfirmConversions As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef [ReadOnly] As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef AddToRecentFiles As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef PasswordDocument As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef PasswordTemplate As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef Revert As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef WritePasswordDocument As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef WritePasswordTemplate As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef Format As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef Encoding As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef Visible As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef OpenAndRepair As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef DocumentDirection As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef NoEncodingDialog As Object, _
                  <global.System.Runtime.InteropServices.InAttribute()> <global.System.Runtime.InteropServices.Optional()> ByRef XMLTransform As Object) As Word.Document
End Interface

<global.System.Runtime.InteropServices.ComImport()> _
<global.System.Reflection.DefaultMemberAttribute("Range")> _
<global.System.Runtime.InteropServices.TypeIdentifierAttribute()> _
<global.System.Runtime.InteropServices.Guid("00020957-0000-0000-C000-000000000046")> _
Public Interface Paragraph
    ''' <summary>
    ''' Range covers the whole paragraph including its closing paragraph mark, so its Text ends with
    ''' Chr(13).
    ''' </summary>
    <global.System.Runtime.InteropServices.DispIdAttribute(0)> _
    ReadOnly Property Range() As Word.Range

    <global.System.Runtime.InteropServices.DispIdAttribute(101)> _
    Property Alignment() As Word.WdParagraphAlignment
End Interface
End Namespace
