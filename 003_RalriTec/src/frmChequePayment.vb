' A form that lists cheque payments in a grid sorted by transaction number, newest first, and
' opens a child form to add, edit or view one. The number of the selected row is copied into
' txtSelectedTransNo, and each action reads it back from there. The current child form is kept in
' a WithEvents field, so only that instance's OpenAgain and UpdateGrid events reach this form.
' UpdateGrid refills the grid and restores the previous scroll position and selection. Cancelling
' a cheque refills the grid without restoring them.
Partial Public Class frmChequePayment
    ''' <summary>
    ''' Each assignment replaces the instance whose Handles events are wired, so events from an
    ''' earlier child form are no longer handled here.
    ''' </summary>
    Private WithEvents objfrmChequePaymentAdd As frmChequePaymentAdd

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The Load handler is attached here rather than by a Handles clause, and it runs when
        ' Me.Show() first displays the form, so building the object both loads and shows the list.
        AddHandler Me.Load, AddressOf frmChequePayment_Load

        ' Add any initialization after the InitializeComponent() call.
        Me.Show()
    End Sub

    Private Sub frmChequePayment_Load(ByVal sender As Object, ByVal e As EventArgs)
        VwChequePaymentTableAdapter.Fill(ChequePaymentDataSet1.vwChequePayment)
        ' Column 0 holds the transaction number that every action reads, so sorting it descending
        ' puts the most recent payments first.
        grdChequePayment.Sort(grdChequePayment.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is hidden, not closed, so the object and its loaded data stay alive for the
        ' caller to show again.
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' CStr(Nothing) gives a String-typed Nothing, so this binds to the same one-argument
        ' String constructor that OpenAgain calls with a bank.
        objfrmChequePaymentAdd = New frmChequePaymentAdd(CStr(Nothing))
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim lngTransNo As Long
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
        Else
            Exit Sub
        End If
        ' Val turns the text into a number and gives 0 for an empty box.
        lngTransNo = Val(txtSelectedTransNo.Text)

        ' A split entry is refused here before any edit form is built.
        If DataAccess.dbCheckBankandCashEntryIsSplit(lngTransNo) Then
            clsMessage.ShowWarning("Edit not allowed here.", "This cheque payment is split and cannot be edited")
        Else
            ' The edit path passes False, where doView passes True to the same constructor.
            objfrmChequePaymentAdd = New frmChequePaymentAdd(Val(txtSelectedTransNo.Text), False)
        End If
    End Sub

    Private Sub grdChequePayment_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdChequePayment.CellClick
        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
        End If

    End Sub
    Public Function doView() As Boolean
        ' If no row is selected, the text box is left as it is and the number last copied into it
        ' is viewed.
        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
        End If

        objfrmChequePaymentAdd = New frmChequePaymentAdd(Val(txtSelectedTransNo.Text), True)
    End Function
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub

    Private Sub objfrmChequePaymentAdd_OpenAgain(ByVal sBank As String) Handles objfrmChequePaymentAdd.OpenAgain
        ' Clearing the field first lets the old child form's events go before the new form takes
        ' its place.
        objfrmChequePaymentAdd = Nothing
        objfrmChequePaymentAdd = New frmChequePaymentAdd(sBank)
    End Sub

    Private Sub objfrmChequePaymentAdd_UpdateGrid() Handles objfrmChequePaymentAdd.UpdateGrid
        'Maintain the focus on the grid
        Dim lngIndex As Integer
        ' The scroll position is saved before the refill resets it, and restored before the row is
        ' selected.
        lngIndex = grdChequePayment.FirstDisplayedScrollingRowIndex
        Dim lngRowIndex As Long
        Dim objSelectedTransNo As Object = Nothing

        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            lngRowIndex = grdChequePayment.SelectedRows(0).Index
            objSelectedTransNo = grdChequePayment.SelectedRows(0).Cells(0).Value
        Else
            lngRowIndex = 0
        End If

        ' ClearBeforeFill is set, so this replaces the rows rather than appending to them. The
        ' descending sort on column 0 is reapplied, and the selected row is found again by its
        ' number, as a new payment at the top moves the others down.
        VwChequePaymentTableAdapter.Fill(ChequePaymentDataSet1.vwChequePayment)
        grdChequePayment.Sort(grdChequePayment.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        ' Only a saved index above 0 is restored, so a top-row selection or none relies on the
        ' grid's default after the refill. For example, row 3 holding number 500 becomes row 4
        ' once 510 is added, and the loop finds that new position.
        If lngRowIndex > 0 Then
            For Each objRow As DataGridViewRow In grdChequePayment.Rows
                ' Object.Equals compares the boxed cell values, so a null saved number matches
                ' only a null cell.
                If Object.Equals(objRow.Cells(0).Value, objSelectedTransNo) Then
                    lngRowIndex = objRow.Index
                    Exit For
                End If
            Next
            grdChequePayment.FirstDisplayedScrollingRowIndex = lngIndex
            grdChequePayment.Rows(lngRowIndex).Selected = True

        End If

        ' The text box is resynchronised with whatever row ends up selected.
        If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
            txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report form is built with a fixed argument, and the local reference is not used
        ' afterwards.
        Dim frm As New frmReports(35)
    End Sub

    Private Sub btnCancelCheque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelCheque.Click
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to cancel this cheque ?") Then
            Try
                Dim lngTransNo As Long
                If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
                    txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
                End If
                lngTransNo = Val(txtSelectedTransNo.Text)

                If DataAccess.dbBankandCashEntryCancel(lngTransNo) Then
                    clsMessage.ShowInfo("Action successful", "The cheque was cancelled")
                    ' After a successful cancel the list is reloaded and resorted, but the earlier
                    ' scroll position and selection are not restored.
                    Me.VwChequePaymentTableAdapter.Fill(Me.ChequePaymentDataSet1.vwChequePayment)
                    Me.grdChequePayment.Sort(Me.grdChequePayment.Columns(0), System.ComponentModel.ListSortDirection.Descending)

                    If Not grdChequePayment.SelectedRows Is Nothing AndAlso grdChequePayment.SelectedRows.Count > 0 AndAlso Not grdChequePayment.SelectedRows(0) Is Nothing Then
                        txtSelectedTransNo.Text = CStr(grdChequePayment.SelectedRows(0).Cells(0).Value)
                    End If

                Else
                    clsMessage.ShowWarning("Action not successful", "Transaction was not saved successfully")
                End If
            Catch ex As Exception
                ' Any exception is logged, and no message is shown to the user.
                LogError(ex)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' A double-click takes the same view path as the View button.
    ''' </summary>
    Private Sub grdChequePayment_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdChequePayment.CellDoubleClick
        doView()
    End Sub
End Class
