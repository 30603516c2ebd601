' Shows the report tree filled by dbGetReports and builds a clsReportParameters for the chosen
' report before calling SetupForm. A report is chosen either by an ID given to a constructor or by
' clicking a node.
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Private bLoading As Boolean = True

    Public Sub New()
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()
        bLoading = True
        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
        Dim ok As Boolean = dbGetReports(Me.tvwReports)
    End Sub

    Public Sub New(lReportID As Long)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
        ' The tree must be filled before SetReport can search it for the ID.
        Dim ok As Boolean = dbGetReports(Me.tvwReports)
        If SetReport(lReportID, Nothing) Then
            objReportParameters = New clsReportParameters(lReportID)
            SetupForm()
        End If
    End Sub

    Public Sub New(ByRef objReport As clsReportParameters)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
        Dim ok As Boolean = dbGetReports(Me.tvwReports)
        If SetReport(objReport.lID, Nothing) Then
            ' The caller's parameter object is kept as-is rather than rebuilt from the ID.
            objReportParameters = objReport
            SetupForm()
        End If

    End Sub

    ''' <summary>
    ''' Depth-first search that checks a node's children before the node itself and selects the
    ''' first match. For example, a node with Tag "12" matches ID 12. A Tag that is not numeric
    ''' reads as 0.
    ''' </summary>
    Private Function SetReport(lReportID As Long, objParentNode As TreeNode) As Boolean
        Dim objNodes As TreeNodeCollection
        Dim objNode As Windows.Forms.TreeNode
        Dim bFound As Boolean

        If objParentNode Is Nothing Then
            objNodes = Me.tvwReports.Nodes
        Else
            objNodes = objParentNode.Nodes
        End If

        For Each objNode In objNodes
            If objNode.Nodes.Count > 0 Then
                bFound = SetReport(lReportID, objNode)
            End If
            If bFound Then Return True
            If CLng(Val(objNode.Tag)) = lReportID Then
                Me.tvwReports.SelectedNode = objNode
                Return True
            End If
        Next

        Return False
    End Function

    Private Sub tvwReports_NodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvwReports.NodeMouseClick
        Dim lID As Long

        ' Val turns a non-numeric Tag into 0.
        lID = Val(e.Node.Tag)
        objReportParameters = New clsReportParameters(lID)
        SetupForm()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hiding keeps the form instance and its filled tree for later reuse.
        Me.Hide()
    End Sub


End Class
