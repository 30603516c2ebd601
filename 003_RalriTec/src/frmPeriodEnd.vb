Public Class frmPeriodEnd

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click
        Dim dAsat As Date = Me.dteAsAt.Value

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to run the selected period end routines ?") Then
            Dim bResult As Boolean = RunPeriodEndProcedures(dAsat)
        End If

    End Sub


    ''' <summary>
    ''' A failed routine does not stop the later ones, because each checkbox is tested on its own.
    ''' </summary>
    Private Function RunPeriodEndProcedures(ByVal dAsat As Date) As Boolean

        Me.Cursor = Cursors.WaitCursor

        If Me.chkClearNominal.Checked Then
            ' The lookup value is the one seeded from gsIandE on load, unless the user changes it.
            Dim bResult As Boolean = DataAccess.dbPeriodEndClearNominal(dAsat, Me.lupIandICode.Value)

            If bResult Then
                Me.lblResultClearNominal.Text = "SUCCESS"
            Else
                Me.lblResultClearNominal.Text = "*** FAILED ***"
            End If

        End If

        If Me.chkClearOffice.Checked Then
            Dim bResult As Boolean = DataAccess.dbPeriodEndClearOffice(dAsat)

            If bResult Then
                Me.lblResultClearOffice.Text = "SUCCESS"
            Else
                Me.lblResultClearOffice.Text = "*** FAILED ***"
            End If

        End If

        If Me.chkClearClient.Checked Then
            ' An empty client code reaches this call unchecked, because the LostFocus validation
            ' skips blank text.
            Dim bResult As Boolean = DataAccess.dbPeriodEndClearClient(Me.txtClient.Text, dAsat)

            If bResult Then
                Me.lblResultClearClient.Text = "SUCCESS"
            Else
                Me.lblResultClearClient.Text = "*** FAILED ***"
            End If

        End If

        If Me.chkClearPurchases.Checked Then
            Dim bResult As Boolean = DataAccess.dbPeriodEndClearPurchases(dAsat)

            If bResult Then
                Me.lblResultClearPurchases.Text = "SUCCESS"
            Else
                Me.lblResultClearPurchases.Text = "*** FAILED ***"
            End If

        End If

        If Me.chkClearThirdParty.Checked Then
            Dim bResult As Boolean = DataAccess.dbPeriodEndClearThirdParty(dAsat)

            If bResult Then
                Me.lblResultClearThirdParty.Text = "SUCCESS"
            Else
                Me.lblResultClearThirdParty.Text = "*** FAILED ***"
            End If

        End If

        ' Proceed is never made visible again, so hiding and reshowing the form keeps it in the
        ' finished state.
        Me.btnProceed.Visible = False
        Me.btnCancel.Text = "Close"
        Me.Cursor = Cursors.Default

    End Function

    Private Sub frmPeriodEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.lupIandICode.Value = gsIandE
    End Sub


    Public Sub LoadForm()
        Me.Show()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub txtClient_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.LostFocus
        ' Blank input is left alone, so the user can leave the box empty.
        If Not Me.txtClient.Text = Nothing Then
            Dim oClient As New clsClient

            ' An unknown code is cleared and focus returns, so the user must correct or blank it.
            If Not oClient.Load(Me.txtClient.Text) Then
                clsMessage.ShowWarning("Invalid client code", "That is not a valid client code")
                Me.txtClient.Text = ""
                Me.txtClient.Focus()
            End If

        End If

    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged

    End Sub
End Class
