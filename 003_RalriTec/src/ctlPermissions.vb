''' <summary>
''' Enables or hides the parent's direct child controls according to the current user's permissions.
''' A tagged button or menu entry is allowed only when gobjUser.sPermissions contains its Tag.
''' Buttons are enabled or disabled, while menu strips and their items at every nesting depth are
''' shown or hidden. Untagged items and other control types are left untouched, and controls inside
''' nested containers are not reached. Runs on Load and can be rerun through SetPermissions.
''' </summary>
Public Class ctlPermissions

  Private Sub ctlPermissions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    SetPermissions()

  End Sub

  Public Sub SetPermissions()
    Dim objControl As Control
    Dim objMenuItem As ToolStripMenuItem
    Dim sControl As String
    Dim ex As Exception

    If Me.Parent Is Nothing Then Return

    For Each objControl In Parent.Controls

      ' TypeName gives the runtime class name, so only exact Button and MenuStrip types match;
      ' derived classes fall to Case Else.
      sControl = UCase(TypeName(objControl))
      Select Case sControl

        Case "BUTTON"
          Try
            ' An error while checking the tag or permissions leaves the button as it was.
            If objControl.Tag <> "" Then
              objControl.Enabled = gobjUser.sPermissions.Contains(CStr(objControl.Tag))
            End If
          Catch ex
            'nada
          End Try

        Case "MENUSTRIP"
          With CType(objControl, MenuStrip)
            ' Sub-items are processed even when their top-level item is hidden.
            ' Separators and other items that are not menu items are skipped.
            For Each objTopItem As ToolStripItem In .Items
              If TypeOf objTopItem Is ToolStripMenuItem Then
                objMenuItem = CType(objTopItem, ToolStripMenuItem)
                If objMenuItem.Tag <> "" Then
                  objMenuItem.Visible = gobjUser.sPermissions.Contains(CStr(objMenuItem.Tag))
                End If
                If objMenuItem.HasDropDownItems Then
                  SetVisibility(objMenuItem)
                End If
              End If
            Next
          End With
          ' The strip itself is judged by its own Tag, after its items.
          If objControl.Tag <> "" Then
            objControl.Visible = gobjUser.sPermissions.Contains(CStr(objControl.Tag))
          End If

        Case Else
          'do nowt
      End Select

      'Next Control within form
    Next objControl

  End Sub

  Private Sub SetVisibility(ByVal objMenuItem As ToolStripMenuItem)

    Dim objDropDownItem As Object
    Dim objMenu As ToolStripDropDownItem

    'recursive

    For Each objDropDownItem In objMenuItem.DropDownItems
      ' Separators and other items without drop-downs are skipped; recursion follows the menu
      ' nesting.
      If TypeOf objDropDownItem Is ToolStripDropDownItem Then
        objMenu = objDropDownItem
        If objMenu.Tag <> "" Then
          objMenu.Visible = gobjUser.sPermissions.Contains(CStr(objMenu.Tag))
        End If
        If objMenu.HasDropDownItems Then
          SetVisibility(objMenu)
        End If
      End If
    Next objDropDownItem

  End Sub

End Class
