' Plain stand-in for Microsoft Word automation (Microsoft.Office.Interop.Word and the Office core
' enumerations); no COM here. It holds what RalriTec's own Microsoft/Office/Interop/Word/MSWord.vb
' lacks: a creatable Application, Document, Font, ParagraphFormat, WdParagraphAlignment, WdUnits and
' Office.Core.MsoShapeType. A document is plain text: one paragraph to a line, a table row as its
' cells joined by tabs, a new section as a form feed. Open reads the file in that form, Find.Execute
' replaces text, Paragraphs/Tables/Sections.Add append at the end and Save writes the file back.
' Only the members the program calls are present.
Imports System.IO
Imports System.Text

Namespace Microsoft.Office.Core
    Public Enum MsoShapeType
        msoAutoShape = 1
        msoPicture = 13
        msoTextBox = 17
    End Enum
End Namespace

Namespace Microsoft.Office.Interop.Word

    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft = 0
        wdAlignParagraphCenter = 1
        wdAlignParagraphRight = 2
        wdAlignParagraphJustify = 3
    End Enum

    Public Enum WdUnits
        wdCharacter = 1
        wdWord = 2
        wdSentence = 3
        wdParagraph = 4
        wdLine = 5
        wdStory = 6
    End Enum

    Public Class Font
        Public Property Bold As Integer
        Public Property Name As String
        Public Property Size As Single
        Public Property Strikethrough As Integer
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As WdParagraphAlignment
    End Class

    ''' <summary>A Word session: its open documents and the selection in the active one.</summary>
    Public Class Application
        Private ReadOnly mobjDocuments As New DocumentList(Me)

        Public ReadOnly Property Documents As DocumentList
            Get
                Return mobjDocuments
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return mobjDocuments.Active
            End Get
        End Property

        Public ReadOnly Property Selection As DocumentSelection
            Get
                Return New DocumentSelection(ActiveDocument)
            End Get
        End Property

        ''' <summary>Ends the session; documents still open are closed without saving.</summary>
        Public Sub Quit(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
            mobjDocuments.List.Clear()
        End Sub

        Public Class DocumentList
            Implements IEnumerable

            Private ReadOnly mobjApplication As Application
            Friend ReadOnly List As New List(Of Document)

            Friend Sub New(ByVal objApplication As Application)
                mobjApplication = objApplication
            End Sub

            Friend ReadOnly Property Active As Document
                Get
                    Return If(List.Count > 0, List(List.Count - 1), Nothing)
                End Get
            End Property

            ''' <summary>Opens FileName (plain text, see the top of this file); it becomes the active document.</summary>
            Public Function Open(ByRef FileName As Object, Optional ByRef ConfirmConversions As Object = Nothing, Optional ByRef [ReadOnly] As Object = Nothing,
                                 Optional ByRef AddToRecentFiles As Object = Nothing, Optional ByRef PasswordDocument As Object = Nothing,
                                 Optional ByRef PasswordTemplate As Object = Nothing, Optional ByRef Revert As Object = Nothing,
                                 Optional ByRef WritePasswordDocument As Object = Nothing) As Document
                Dim objDocument As New Document(Me, CStr(FileName))
                List.Add(objDocument)
                Return objDocument
            End Function

            Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
                Return List.GetEnumerator()
            End Function
        End Class
    End Class

    ''' <summary>
    ''' An open document: a list of blocks, each a paragraph or a table. A paragraph keeps its text,
    ''' font and alignment; the text may hold Chr(12) for a section (page) break.
    ''' </summary>
    Public Class Document
        Private ReadOnly mobjOwner As Application.DocumentList
        Friend ReadOnly Blocks As New List(Of Object)

        Friend Sub New(ByVal objOwner As Application.DocumentList, ByVal sFileName As String)
            mobjOwner = objOwner
            FullName = sFileName
            For Each sLine As String In File.ReadAllText(sFileName).Replace(vbCrLf, vbLf).TrimEnd(ControlChars.Lf).Split(ControlChars.Lf)
                Blocks.Add(New TextBlock With {.Text = sLine})
            Next
        End Sub

        Public ReadOnly Property FullName As String
        Friend Property SelectionAtEnd As Boolean

        Public ReadOnly Property Paragraphs As New ParagraphList(Me)
        Public ReadOnly Property Sections As New SectionList(Me)
        Public ReadOnly Property Tables As New TableList(Me)
        Public ReadOnly Property Bookmarks As New BookmarkList(Me)

        ''' <summary>Floating shapes: a plain-text document has none.</summary>
        Public ReadOnly Property Shapes As IEnumerable
            Get
                Return New Object() {}
            End Get
        End Property

        ''' <summary>The whole text of the document, for Find.</summary>
        Public ReadOnly Property Content As DocumentRange
            Get
                Return New DocumentRange(Me, Nothing)
            End Get
        End Property

        Public Sub Save()
            Dim sbText As New StringBuilder
            For Each objBlock As Object In Blocks
                If TypeOf objBlock Is TextBlock Then
                    sbText.Append(CType(objBlock, TextBlock).Text.Replace(vbCr, vbCrLf)).Append(vbCrLf)
                Else
                    For Each objRow As TextBlock() In CType(objBlock, DocumentTable).Rows
                        sbText.Append(String.Join(vbTab, Array.ConvertAll(objRow, Function(c) c.Text.Replace(vbCr, " ").Replace(vbLf, " ")))).Append(vbCrLf)
                    Next
                End If
            Next
            File.WriteAllText(FullName, sbText.ToString, Encoding.UTF8)
        End Sub

        Public Sub Close(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
            mobjOwner.List.Remove(Me)
        End Sub

        Friend Function AppendParagraph() As TextBlock
            Dim objBlock As New TextBlock
            Blocks.Add(objBlock)
            Return objBlock
        End Function

        ''' <summary>Text with its font and alignment: a paragraph, or a cell of a table.</summary>
        Public Class TextBlock
            Public Property Text As String = ""
            Public ReadOnly Property Font As New Font
            Public ReadOnly Property ParagraphFormat As New ParagraphFormat
        End Class

        Public Class ParagraphList
            Private ReadOnly mobjDocument As Document
            Friend Sub New(ByVal objDocument As Document)
                mobjDocument = objDocument
            End Sub
            ''' <summary>Appends an empty paragraph at the end of the document.</summary>
            Public Function Add(Optional ByRef Range As Object = Nothing) As DocumentParagraph
                Return New DocumentParagraph(mobjDocument, mobjDocument.AppendParagraph())
            End Function
        End Class

        Public Class DocumentParagraph
            Private ReadOnly mobjBlock As TextBlock
            Private ReadOnly mobjDocument As Document
            Friend Sub New(ByVal objDocument As Document, ByVal objBlock As TextBlock)
                mobjDocument = objDocument
                mobjBlock = objBlock
            End Sub
            Public ReadOnly Property Range As DocumentRange
                Get
                    Return New DocumentRange(mobjDocument, mobjBlock)
                End Get
            End Property
            Public Property Alignment As WdParagraphAlignment
                Get
                    Return mobjBlock.ParagraphFormat.Alignment
                End Get
                Set(ByVal value As WdParagraphAlignment)
                    mobjBlock.ParagraphFormat.Alignment = value
                End Set
            End Property
        End Class

        Public Class SectionList
            Private ReadOnly mobjDocument As Document
            Friend Sub New(ByVal objDocument As Document)
                mobjDocument = objDocument
            End Sub
            ''' <summary>Starts a new section (a new page) at the end of the document.</summary>
            Public Sub Add(Optional ByRef Range As Object = Nothing, Optional ByRef Start As Object = Nothing)
                mobjDocument.AppendParagraph().Text = ChrW(12)
            End Sub
        End Class

        Public Class BookmarkList
            Private ReadOnly mobjDocument As Document
            Friend Sub New(ByVal objDocument As Document)
                mobjDocument = objDocument
            End Sub
            ''' <summary>Only Word's predefined "\EndOfDoc" bookmark: an empty place at the end of the document.</summary>
            Default Public ReadOnly Property Item(ByVal Index As Object) As DocumentBookmark
                Get
                    If Not String.Equals(CStr(Index), "\EndOfDoc", StringComparison.OrdinalIgnoreCase) Then
                        Throw New ArgumentException("The requested member of the collection does not exist: " & CStr(Index))
                    End If
                    Return New DocumentBookmark(New DocumentRange(mobjDocument, Nothing, DocumentRange.enumPLACE.AtEnd))
                End Get
            End Property
        End Class

        Public Class DocumentBookmark
            Friend Sub New(ByVal objRange As DocumentRange)
                Range = objRange
            End Sub
            Public ReadOnly Property Range As DocumentRange
        End Class

        Public Class TableList
            Private ReadOnly mobjDocument As Document
            Friend Sub New(ByVal objDocument As Document)
                mobjDocument = objDocument
            End Sub
            ''' <summary>Appends a table of empty cells at the end of the document.</summary>
            Public Function Add(ByVal Range As Object, ByVal NumRows As Integer, ByVal NumColumns As Integer,
                                Optional ByRef DefaultTableBehavior As Object = Nothing, Optional ByRef AutoFitBehavior As Object = Nothing) As DocumentTable
                Dim objTable As New DocumentTable(mobjDocument, NumRows, NumColumns)
                mobjDocument.Blocks.Add(objTable)
                Return objTable
            End Function
        End Class

        Public Class DocumentTable
            Private ReadOnly mobjDocument As Document
            Friend ReadOnly Rows As New List(Of TextBlock())
            Friend Sub New(ByVal objDocument As Document, ByVal iRows As Integer, ByVal iColumns As Integer)
                mobjDocument = objDocument
                For iRow As Integer = 1 To iRows
                    Dim aCells(iColumns - 1) As TextBlock
                    For iCol As Integer = 0 To iColumns - 1
                        aCells(iCol) = New TextBlock
                    Next
                    Rows.Add(aCells)
                Next
            End Sub
            ''' <summary>The cell at Row, Column (1-based).</summary>
            Public Function Cell(ByVal Row As Integer, ByVal Column As Integer) As DocumentCell
                Return New DocumentCell(New DocumentRange(mobjDocument, Rows(Row - 1)(Column - 1)))
            End Function
        End Class

        Public Class DocumentCell
            Friend Sub New(ByVal objRange As DocumentRange)
                Range = objRange
            End Sub
            Public ReadOnly Property Range As DocumentRange
            ''' <summary>Width in points; plain text keeps no widths, so the value is only held.</summary>
            Public Property Width As Single
        End Class
    End Class

    ''' <summary>
    ''' A range of a document: one block's text, an empty place at the end of the document
    ''' (bAtEnd), or with no block the whole document (Content).
    ''' </summary>
    Public Class DocumentRange
        Private ReadOnly mobjDocument As Document
        Private mobjBlock As Document.TextBlock
        Private ReadOnly miPlace As enumPLACE

        Friend Enum enumPLACE
            WholeDocument
            AtStart
            AtEnd
        End Enum

        Friend Sub New(ByVal objDocument As Document, ByVal objBlock As Document.TextBlock, Optional ByVal iPlace As enumPLACE = enumPLACE.WholeDocument)
            mobjDocument = objDocument
            mobjBlock = objBlock
            miPlace = iPlace
        End Sub

        Private Function Block() As Document.TextBlock
            ' A place at the start or end becomes a paragraph of its own when something is written there.
            If mobjBlock Is Nothing Then
                Select Case miPlace
                    Case enumPLACE.AtEnd
                        mobjBlock = mobjDocument.AppendParagraph()
                    Case enumPLACE.AtStart
                        mobjBlock = New Document.TextBlock
                        mobjDocument.Blocks.Insert(0, mobjBlock)
                    Case Else
                        Throw New InvalidOperationException("The whole document has no single font or format")
                End Select
            End If
            Return mobjBlock
        End Function

        Public Property Text As String
            Get
                If mobjBlock IsNot Nothing Then Return mobjBlock.Text
                If miPlace <> enumPLACE.WholeDocument Then Return ""
                Dim sbText As New StringBuilder
                For Each objBlock As Object In mobjDocument.Blocks
                    If TypeOf objBlock Is Document.TextBlock Then sbText.Append(CType(objBlock, Document.TextBlock).Text).Append(vbCr)
                Next
                Return sbText.ToString
            End Get
            Set(ByVal value As String)
                Block().Text = value
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return Block().Font
            End Get
        End Property

        Public ReadOnly Property ParagraphFormat As ParagraphFormat
            Get
                Return Block().ParagraphFormat
            End Get
        End Property

        Public Sub InsertAfter(ByVal Text As String)
            Block().Text &= Text
        End Sub

        ''' <summary>Adds a paragraph mark after the range: a new empty paragraph follows.</summary>
        Public Sub InsertParagraphAfter()
            Dim objBlock As Document.TextBlock = Block()
            mobjDocument.Blocks.Insert(mobjDocument.Blocks.IndexOf(objBlock) + 1, New Document.TextBlock)
        End Sub

        Public ReadOnly Property Find As DocumentFind
            Get
                Return New DocumentFind(mobjDocument, mobjBlock)
            End Get
        End Property
    End Class

    Public Class DocumentFind
        Private ReadOnly mobjDocument As Document
        Private ReadOnly mobjBlock As Document.TextBlock

        Friend Sub New(ByVal objDocument As Document, ByVal objBlock As Document.TextBlock)
            mobjDocument = objDocument
            mobjBlock = objBlock
        End Sub

        ''' <summary>The formatting replaced text takes when Execute is called with Format:=True.</summary>
        Public ReadOnly Property Replacement As New FindReplacement

        ''' <summary>
        ''' Replaces FindText with ReplaceWith in every paragraph and table cell of the range (one or
        ''' all, after Replace); "^p" in ReplaceWith is a paragraph mark. Returns whether it was found.
        ''' </summary>
        Public Function Execute(Optional ByRef FindText As Object = Nothing, Optional ByRef MatchCase As Object = Nothing,
                                Optional ByRef Format As Object = Nothing, Optional ByRef ReplaceWith As Object = Nothing,
                                Optional ByRef Replace As Object = Nothing) As Boolean
            Dim sFind As String = CStr(FindText)
            Dim sWith As String = If(ReplaceWith Is Nothing, Nothing, CStr(ReplaceWith).Replace("^p", vbCr))
            Dim bAll As Boolean = Replace IsNot Nothing AndAlso CInt(Replace) = 2
            Dim bFormat As Boolean = Format IsNot Nothing AndAlso CBool(Format)
            Dim bFound As Boolean = False
            If String.IsNullOrEmpty(sFind) Then Return False

            Dim colBlocks As New List(Of Document.TextBlock)
            If mobjBlock IsNot Nothing Then
                colBlocks.Add(mobjBlock)
            Else
                For Each objBlock As Object In mobjDocument.Blocks
                    If TypeOf objBlock Is Document.TextBlock Then
                        colBlocks.Add(CType(objBlock, Document.TextBlock))
                    Else
                        For Each aRow As Document.TextBlock() In CType(objBlock, Document.DocumentTable).Rows
                            colBlocks.AddRange(aRow)
                        Next
                    End If
                Next
            End If

            For Each objBlock As Document.TextBlock In colBlocks
                Dim iAt As Integer = objBlock.Text.IndexOf(sFind, StringComparison.Ordinal)
                Do While iAt >= 0
                    bFound = True
                    If sWith Is Nothing Then Return True
                    objBlock.Text = objBlock.Text.Substring(0, iAt) & sWith & objBlock.Text.Substring(iAt + sFind.Length)
                    If bFormat AndAlso Replacement.Font.Strikethrough <> 0 Then objBlock.Font.Strikethrough = Replacement.Font.Strikethrough
                    If Not bAll Then Return True
                    iAt = objBlock.Text.IndexOf(sFind, iAt + sWith.Length, StringComparison.Ordinal)
                Loop
            Next
            Return bFound
        End Function
    End Class

    Public Class FindReplacement
        Public ReadOnly Property Font As New Font
        Public Sub ClearFormatting()
            Font.Bold = 0
            Font.Strikethrough = 0
        End Sub
    End Class

    ''' <summary>
    ''' The insertion point of the active document: at its start when opened; EndOf(wdStory) moves
    ''' it to the end and returns the number of characters it passed.
    ''' </summary>
    Public Class DocumentSelection
        Private ReadOnly mobjDocument As Document

        Friend Sub New(ByVal objDocument As Document)
            mobjDocument = objDocument
        End Sub

        Public Function EndOf(Optional ByRef Unit As Object = Nothing, Optional ByRef Extend As Object = Nothing) As Integer
            If mobjDocument.SelectionAtEnd Then Return 0
            mobjDocument.SelectionAtEnd = True
            Return mobjDocument.Content.Text.Length
        End Function

        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(mobjDocument, Nothing, If(mobjDocument.SelectionAtEnd, DocumentRange.enumPLACE.AtEnd, DocumentRange.enumPLACE.AtStart))
            End Get
        End Property
    End Class

End Namespace
