''' <summary>
''' Form for editing one user's permissions as check boxes in a tree. The constructor fills the tree
''' through DataAccess.dbGetPermissions, builds the user object and shows itself. Save walks every
''' node depth-first, joins the Tag of each checked node with semicolons, and passes that string
''' with the user ID to dbSetPermissions, hiding the form only when that call succeeds. BeforeCheck
''' uses the user's bBrowser flag to block checking certain nodes.
''' </summary>
Public Class frmUserPermissions
    Private objUser As clsUser
    Public Sub New(ByVal sUserID As String)
        InitializeComponent()
        Dim bRetVal As Boolean
        bRetVal = DataAccess.dbGetPermissions(tvwPermissions, sUserID)

        Me.Text = "Set User Permissions: " & sUserID
        txtUserID.Text = sUserID
        objUser = New clsUser(sUserID)
        Me.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps this instance and its loaded tree alive instead of closing it.
        Me.Hide()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim bRetVal As Boolean
        Dim sPermissionList As String = Nothing
        bRetVal = CompilePermissionList(sPermissionList)
        bRetVal = DataAccess.dbSetPermissions(txtUserID.Text, sPermissionList)
        If bRetVal Then
            Me.Hide()
        Else
            clsMessage.ShowWarning("Action failed", "Permissions were not updated successfully")
        End If
    End Sub

    Private Function CompilePermissionList(ByRef sPermissionList As String) As Boolean
        sPermissionList = ""

        Dim bRetVal As Boolean
        Dim objNode As TreeNode
        For Each objNode In tvwPermissions.Nodes
            If objNode.Checked Then
                ' The separator is added only once the list is non-empty, so checked nodes tagged
                ' A then B give "A;B".
                sPermissionList = sPermissionList & IIf(sPermissionList <> "", ";", "") & objNode.Tag
            End If
            If objNode.Nodes IsNot Nothing Then
                bRetVal = CompilePermissionList(sPermissionList, objNode)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Visits children in pre-order, adding a parent before its descendants, and appends to the
    ''' same ByRef string as the caller.
    ''' </summary>
    Private Function CompilePermissionList(ByRef sPermissionList As String, ByVal objNode As TreeNode) As Object
        Dim bRetVal As Boolean
        For Each objNode In objNode.Nodes
            If objNode.Checked Then
                sPermissionList = sPermissionList & IIf(sPermissionList <> "", ";", "") & objNode.Tag
            End If
            If objNode.Nodes IsNot Nothing Then
                bRetVal = CompilePermissionList(sPermissionList, objNode)
            End If
        Next
        Return True
    End Function

    Private Sub frmUserPermissions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tvwPermissions_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwPermissions.AfterSelect

    End Sub

    Private Sub tvwPermissions_BeforeCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvwPermissions.BeforeCheck

        If objUser.bBrowser = True Then
            ' Only a check on an unchecked node is screened, so unchecking is always allowed.
            If Not e.Node.Checked Then
                ' ToUpper makes the comparison case-insensitive, and setting Cancel leaves the
                ' node unchecked.
                If e.Node.ToolTipText.ToUpper = "FALSE" Then
                    clsMessage.ShowWarning("Permission not available to browser", "This permission can only be enabled for full users")
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        End If

    End Sub
End Class
