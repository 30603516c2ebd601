''' <summary>
''' Sets a new password for a user. Shown from its constructor.
''' </summary>
Public Class frmUserPassword

    Private mobjUser As clsUser

    Public Sub New(ByVal sUserID As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mobjUser = New clsUser(sUserID)
        txtUserID.Text = sUserID
        Me.Show()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If txtPassword.Text <> txtConfirm.Text Then
            clsMessage.ShowWarning("Passwords differ", "The new password and its confirmation do not match. Please try again")
            Exit Sub
        End If

        mobjUser.sPassword = txtPassword.Text
        If dbUserSetPassword(mobjUser) = True Then
            clsMessage.ShowInfo("Action successful", "The password has been changed")
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The password was not changed successfully")
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
