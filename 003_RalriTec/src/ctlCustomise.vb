''' <summary>
''' Lets users keep their own column layout for a DataGridView. On Load (outside design mode) it
''' wraps each column of the assigned grid in a clsGridField, then passes itself to
''' dbUserGridFieldsLoad. AddField finds a wrapper by field name and applies a visibility and width
''' to its column. Save flattens the list into three semicolon-joined strings held in the public
''' split fields, then hands itself to dbUserGridFieldsSave. Grid must be set before Load; otherwise
''' the list stays Nothing and Save returns False.
''' </summary>
Public Class ctlCustomise
    Private colGridFields As List(Of clsGridField)
    Private objGrid As DataGridView
    Public sFieldSplit, sVisibleSplit, sWidthSplit As String
    Private objfrmCustomise As frmCustomise

    Public ReadOnly Property dsGridFields()
        Get
            Return colGridFields
        End Get
    End Property
    Public Property Grid() As DataGridView
        Get
            Return objGrid
        End Get
        Set(ByVal value As DataGridView)
            objGrid = value
        End Set
    End Property


    Private Sub ctlCustomise_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.DesignMode = False Then
            Dim bTest As Boolean = LoadFields()
        End If


    End Sub


    Private Function LoadFields() As Boolean
        If objGrid Is Nothing Then Return True


        'load grid fields
        colGridFields = New List(Of clsGridField)


        For Each objGridViewColumn As DataGridViewColumn In objGrid.Columns
            colGridFields.Add(New clsGridField(objGridViewColumn))
        Next

        'load from db
        Dim bRet As Boolean = dbUserGridFieldsLoad(Me)


    End Function

    Public Function Save() As Boolean    'public save handler
        Dim bRet As Boolean = CompileSplitFields()
        If bRet = True Then
            Return dbUserGridFieldsSave(Me)
        Else
            Return bRet
        End If
    End Function

    ''' <summary>
    ''' Names with no matching wrapper are ignored. objGridField is declared outside the loop, so
    ''' after Exit For it still holds the first match.
    ''' </summary>
    Public Sub AddField(ByVal sFieldName As String, ByVal bVisible As Boolean, ByVal iWidth As Integer) 'to add fields and set width, based on last used settings from db
        Dim bFound As Boolean = False
        Dim objGridField As clsGridField = Nothing
        For Each objGridField In colGridFields
            If objGridField.sFieldName = sFieldName Then
                bFound = True
                Exit For
            End If
        Next

        If bFound = True Then
            objGridField.dc.Visible = bVisible
            objGridField.dc.Width = iWidth
        End If

    End Sub

    Private Function CompileSplitFields() As Boolean
        If colGridFields Is Nothing Then Return False
        ' Cleared first so a repeated Save rebuilds the strings instead of appending to them.
        sFieldSplit = ""
        sVisibleSplit = ""
        sWidthSplit = ""

        ' Order follows the grid's columns. For example, "Name" (visible, 100) and "Amt" (hidden,
        ' 50) give "Name;Amt", "True;False" and "100;50".
        For Each objGridField As clsGridField In colGridFields
            sFieldSplit += IIf(sFieldSplit <> "", ";", "") & objGridField.sFieldName
            sVisibleSplit += IIf(sVisibleSplit <> "", ";", "") & objGridField.bVisible
            sWidthSplit += IIf(sWidthSplit <> "", ";", "") & objGridField.iWidth.ToString
        Next

        Return True
    End Function

   
    Private Sub btnCustomise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomise.Click
        ' Customise button click 
        Me.objfrmCustomise = New frmCustomise(Me)


    End Sub
End Class
