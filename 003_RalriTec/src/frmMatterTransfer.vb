''' <summary>
''' Moves a matter, with its postings, from its client to another (spMatterTransfer). The
''' constructor shows the form; UpdateGrid tells the caller a transfer was made.
''' </summary>
Public Class frmMatterTransfer

    Public Event UpdateGrid()

    ''' <summary>
    ''' The old client and matter number are only shown here. The matter's client used by the
    ''' transfer comes from the validation in btnOK_Click.
    ''' </summary>
    Public Sub New(ByVal sClient As String, ByVal sMatter As String)
        ' This call is required by the designer.
        InitializeComponent()

        txtOldClient.Text = sClient
        txtMatter.Text = sMatter
        Me.Show()
        lupNewClient.SetFocus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sClient As String = Nothing
        Dim sNewClient As String = lupNewClient.Client
        Dim bOK As Boolean

        ' sClient is filled by dbValidateMatter with the matter's client. That value, not
        ' txtOldClient, is compared with the new client and passed to dbMatterTransfer as the
        ' client to move from.
        If txtMatter.Text = vbNullString OrElse Not DataAccess.dbValidateMatter(txtMatter.Text, sClient) Then
            clsMessage.ShowWarning("Invalid Matter", "The matter code entered is not valid")
            Exit Sub
        End If
        If sNewClient = vbNullString Then
            clsMessage.ShowWarning("Invalid Client", "The client to transfer the matter to must be specified")
            lupNewClient.SetFocus()
            Exit Sub
        End If
        ' The comparison ignores case, so "abc" and "ABC" count as the same client and are
        ' refused.
        If String.Equals(sNewClient, sClient, StringComparison.OrdinalIgnoreCase) Then
            clsMessage.ShowWarning("Invalid Client", "The matter already belongs to client " & sClient)
            lupNewClient.SetFocus()
            Exit Sub
        End If

        ' Declining the question leaves the form open with nothing changed.
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to transfer matter " & txtMatter.Text & " from client " & sClient & " to client " & sNewClient & " ?") Then
            Try
                ' If the call throws, the error is logged and bOK stays False, so the failure
                ' warning is shown and the form stays open.
                bOK = DataAccess.dbMatterTransfer(txtMatter.Text, sClient, sNewClient)
            Catch ex As Exception
                LogError(ex)
            End Try
            If bOK Then
                clsMessage.ShowInfo("Action successful", "The matter was transferred successfully")
                RaiseEvent UpdateGrid()
                Me.Close()
            Else
                clsMessage.ShowWarning("Action failed", "Transaction was not completed successfully")
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
