''' <summary>
''' Manages user groups and their users through two linked grids. The group grid is filled from one
''' table adapter, and the user grid is filled with the users of the group in the first selected
''' row, looked up by that row's "ID" cell. The add, password and permission buttons open child
''' forms and pass them the selected group or user id. Of these forms, only the group-add form's
''' UpdateGrid event is handled here. Deletes ask for confirmation and refill the grids only when
''' the delete call returns True. Adding a user is refused once the current user count reaches the
''' licence maximum.
''' </summary>
Public Class frmUsers

    ''' <summary>
    ''' Declared WithEvents so that UpdateGrid, raised by the add-group form, triggers a refill
    ''' here. Each button click assigns a new form to this field, so only the most recent form's
    ''' event is handled.
    ''' </summary>
    Private WithEvents objfrmUserGroupAdd As frmUserGroupAdd
    Private WithEvents objfrmUserAdd As frmUserAdd

    ''' <summary>
    ''' The form shows itself as part of construction, so creating an instance is enough to display
    ''' it.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()


    End Sub

    ''' <summary>
    ''' Groups are filled first because the user fill reads the selected group row. Val(CStr(...))
    ''' turns the ID cell into a number, so "12" becomes 12 and non-numeric text becomes 0. With no
    ''' selected row, the user grid is left as it was.
    ''' </summary>
    Private Sub frmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'fill with the first id
        Me.USERGROUPSTableAdapter.Fill(Me.DsUserGroups.USERGROUPS)
        If grdUserGroups.SelectedRows.Count > 0 Then
            Me.USERSTableAdapter.Fill(Me.DsUsersNew.USERS, Val(CStr(grdUserGroups.SelectedRows(0).Cells("ID").Value)))
        Else

        End If


    End Sub

    ''' <summary>
    ''' Hiding keeps this instance and its loaded data alive instead of disposing them.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Any cell click reloads the users for the selected group, so the user grid follows the group
    ''' selection.
    ''' </summary>
    Private Sub grdUserGroups_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdUserGroups.CellClick
        If grdUserGroups.SelectedRows.Count > 0 Then
            Me.USERSTableAdapter.Fill(Me.DsUsersNew.USERS, Val(CStr(grdUserGroups.SelectedRows(0).Cells("ID").Value)))
        End If

    End Sub

    Private Sub btnUserGroupAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserGroupAdd.Click
        'Call Add User Group form
        objfrmUserGroupAdd = New frmUserGroupAdd
    End Sub

    ''' <summary>
    ''' The selected row can change after the group refill, so the user grid is reloaded from
    ''' whichever row is selected now.
    ''' </summary>
    Private Sub objfrmUserGroupAdd_UpdateGrid() Handles objfrmUserGroupAdd.UpdateGrid
        'refill the grid
        Me.USERGROUPSTableAdapter.Fill(Me.DsUserGroups.USERGROUPS)
        If grdUserGroups.SelectedRows.Count > 0 Then
            Me.USERSTableAdapter.Fill(Me.DsUsersNew.USERS, Val(CStr(grdUserGroups.SelectedRows(0).Cells("ID").Value)))
        Else

        End If

    End Sub

    Private Sub btnUserGroupDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserGroupDelete.Click
        Dim lngUserGroupId As Long
        If grdUserGroups.SelectedRows.Count > 0 Then
            ' The cell value is converted implicitly to Long.
            lngUserGroupId = grdUserGroups.SelectedRows(0).Cells("ID").Value
            If clsMessage.ShowQuestion("Confirm action", "Are you sure you with to delete this user group?") = True Then
                Dim objUserGroup As New clsUserGroup(lngUserGroupId)
                If objUserGroup.Delete = True Then
                    'refill the grid
                    Me.USERGROUPSTableAdapter.Fill(Me.DsUserGroups.USERGROUPS)
                    If grdUserGroups.SelectedRows.Count > 0 Then
                        Me.USERSTableAdapter.Fill(Me.DsUsersNew.USERS, Val(CStr(grdUserGroups.SelectedRows(0).Cells("ID").Value)))
                    Else

                    End If
                Else
                    clsMessage.ShowWarning("Action failed", "User group was not deleted successfully")
                End If
            End If

        End If


    End Sub

    Private Sub btnUserDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserDelete.Click
        Dim strUserId As String
        If grdUsers.SelectedRows.Count > 0 Then
            strUserId = grdUsers.SelectedRows(0).Cells("UserID").Value
            If clsMessage.ShowQuestion("Confirm action", "Are you sure you with to delete this user ?") = True Then
                Dim objUser As New clsUser(strUserId)
                ' Only the user grid is reloaded, still filtered by the currently selected group.
                If objUser.Delete = True Then
                    'refill the grid
                    Me.USERSTableAdapter.Fill(Me.DsUsersNew.USERS, Val(CStr(grdUserGroups.SelectedRows(0).Cells("ID").Value)))

                Else
                    clsMessage.ShowWarning("Action failed", "User was not deleted successfully")
                End If
            End If
        End If


    End Sub

    Private Sub btnUserAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserAdd.Click
        Dim lngUserGroupId As Long

        Dim lngCurrentUsers As Long = dbGetUserCount(False)

        ' The check uses >= so that, with a maximum of 5 and 5 existing users, a sixth is refused.
        ' It runs before any group selection is needed.
        If lngCurrentUsers >= gobjLicence.lMaxUsers Then
            clsMessage.ShowWarning("Inadequate licence", "Your current licence does not permit any more users.  If you require more users, please contact Pribetia Software")
            Exit Sub
        End If

        If grdUserGroups.SelectedRows.Count > 0 Then
            lngUserGroupId = grdUserGroups.SelectedRows(0).Cells("ID").Value
            ' The new form receives the selected group id. Without a selected group, nothing
            ' opens.
            objfrmUserAdd = New frmUserAdd(lngUserGroupId)
        End If

    End Sub

    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPassword.Click
        Dim objfrmUserPassword As frmUserPassword
        Dim strUserId As String
        If grdUsers.SelectedRows.Count > 0 Then
            strUserId = grdUsers.SelectedRows(0).Cells("UserID").Value
            objfrmUserPassword = New frmUserPassword(strUserId)
        End If

    End Sub

    ''' <summary>
    ''' Neither grid is refilled after the permissions or password forms open.
    ''' </summary>
    Private Sub btnPermissions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPermissions.Click
        Dim objfrmUserPermissions As frmUserPermissions
        Dim strUserId As String
        If grdUsers.SelectedRows.Count > 0 Then
            strUserId = grdUsers.SelectedRows(0).Cells("UserID").Value
            objfrmUserPermissions = New frmUserPermissions(strUserId)
        End If

    End Sub
End Class
