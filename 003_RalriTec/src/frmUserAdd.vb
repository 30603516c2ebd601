''' <summary>
''' Adds a user to the group chosen on the users list. Shown from its constructor.
''' </summary>
Public Class frmUserAdd

    Private mlUserGroupId As Long

    Public Event UpdateGrid()

    Public Sub New(ByVal lUserGroupId As Long)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mlUserGroupId = lUserGroupId
        Me.Show()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If txtUserID.Text.Trim = "" Or txtName.Text.Trim = "" Then
            clsMessage.ShowWarning("Details required", "Please enter the user ID and the name of the new user")
            Exit Sub
        End If

        Dim objUser As New clsUser(txtUserID.Text.Trim, mlUserGroupId, txtName.Text.Trim, chkBrowser.Checked)
        If objUser.SaveNew = True Then
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "User was not added successfully")
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
