' Shows the receipts waiting to be lodged in a grid, keeps a running total of the ticked rows, and
' saves those rows as one lodgement. The constructor attaches the Load handler before showing the
' form, so the grid is filled while the form is shown, and only then is the bank code set from
' gsBank. Each tick in the grid commits the checkbox at once and recalculates both the total and
' the semicolon-separated list of transaction numbers. Saving recalculates again, refuses a zero
' total, asks for confirmation, and then passes the bank, date, reference, total and number list
' to dbPerformLodgement. After a successful save the form hides and raises OpenAgain.
Partial Public Class frmLodgement

    ''' <summary>
    ''' Raised only after a successful save, and only once the form is already hidden.
    ''' </summary>
    Public Event OpenAgain()

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Attached before Show because Show raises Load, and Load is what fills the grid.
        AddHandler Load, AddressOf frmLodgement_Load

        Me.Show()

        ' Set after Show, so the bank code is assigned once the Load handler has already run.
        lupBankCode.Value = gsBank

    End Sub

    ''' <summary>
    ''' Lists the cash receipts not yet lodged.
    ''' </summary>
    Private Sub frmLodgement_Load(ByVal sender As Object, ByVal e As EventArgs)
        SpGetLodgementItemsTableAdapter.Fill(DsLodgementItems.spGetLodgementItems)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Hide()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Recalculated here so the saved total and number list match the grid as it is at this
        ' moment, not a value from an earlier tick.
        CalculateTotalTicked()

        ' Also catches the case where no rows are ticked, and ticked amounts that cancel each
        ' other out.
        If curTotalAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty Lodgement is not allowed", "It is not possible to make a lodgement with a net amount of 0.00")
            Exit Sub
        End If

        ' txtCashNoSplit holds the ticked transaction numbers that CalculateTotalTicked has just
        ' rebuilt.
        Dim pobjChk As New clsLodgement(lupBankCode.Value, dteTrans.Value, txtRef.Text, curTotalAmount.Value, txtCashNoSplit.Text)

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to lodge the selected items?") Then

            Try

                Dim lbResult As Boolean = dbPerformLodgement(pobjChk)

                If lbResult Then
                    clsMessage.ShowInfo("Action successful", "The lodgement was saved")
                    Me.Hide()
                    RaiseEvent OpenAgain()
                Else
                    clsMessage.ShowWarning("Action failed", "Lodgement was not saved successfully")
                End If

            Catch ex As Exception
                ' A thrown exception is logged and then shown to the user with the same warning as
                ' a False result.
                LogError(ex)
                clsMessage.ShowWarning("Action failed", "Lodgement was not saved successfully")

            End Try

        End If

    End Sub

    Private Sub CalculateTotalTicked()

        ' Cleared first because the loop below appends to it.
        txtCashNoSplit.Text = ""

        ' Lets pending window messages run before the grid is read.
        Application.DoEvents()

        Dim dblTotalAmount As Double

        Dim pnTransNo As Long

        For Each r As DataGridViewRow In grdLodgementItems.Rows

            pnTransNo = r.Cells("TransNo").Value

            If CType(r.Cells("Selected"), DataGridViewCheckBoxCell).Value = True Then
                ' For example, ticked amounts of 10.50 and 4.25 give a total of 14.75.
                dblTotalAmount += r.Cells("Amount").Value
                ' For example, ticked rows with TransNo 12 and 15 give "12;15", and no separator
                ' is placed before the first number.
                txtCashNoSplit.Text += IIf(txtCashNoSplit.Text <> "", ";", "") & pnTransNo
            End If

        Next

        curTotalAmount.Value = dblTotalAmount

    End Sub

    Private Sub grdLodgementItems_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellClick

    End Sub

    Private Sub grdLodgementItems_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellContentClick

    End Sub

    Private Sub grdLodgementItems_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellValueChanged

    End Sub

    Private Sub grdLodgementItems_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdLodgementItems.CellMouseClick

    End Sub

    Private Sub grdLodgementItems_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdLodgementItems.CurrentCellChanged

    End Sub

    Private Sub grdLodgementItems_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdLodgementItems.SelectionChanged

    End Sub

    Private Sub grdLodgementItems_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellEnter

    End Sub

    Private Sub grdLodgementItems_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellLeave

    End Sub

    Private Sub grdLodgementItems_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.RowEnter

    End Sub

    Private Sub grdLodgementItems_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.RowLeave

    End Sub

    Private Sub grdLodgementItems_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdLodgementItems.CellEndEdit

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub ResetTimer()

    End Sub

    Private Sub grdLodgementItems_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grdLodgementItems.CurrentCellDirtyStateChanged, grdLodgementItems.CellContentClick

        ' Until it is committed, a checkbox edit does not update the cell Value, so the total
        ' would be calculated from the state before the click.
        If TypeOf grdLodgementItems.CurrentCell Is DataGridViewCheckBoxCell Then

            grdLodgementItems.CommitEdit(DataGridViewDataErrorContexts.Commit)

        End If

        CalculateTotalTicked()

        ResetTimer()

    End Sub


End Class
