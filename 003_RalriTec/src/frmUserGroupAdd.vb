''' <summary>
''' Adds a user group. Shown from its constructor; the list form refreshes on UpdateGrid.
''' </summary>
Public Class frmUserGroupAdd

    Public Event UpdateGrid()

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If txtGroupName.Text.Trim = "" Then
            clsMessage.ShowWarning("Group name required", "Please enter a name for the user group")
            Exit Sub
        End If

        Dim objUserGroup As New clsUserGroup(txtGroupName.Text.Trim)
        If objUserGroup.SaveNew = True Then
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "User group was not added successfully")
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
