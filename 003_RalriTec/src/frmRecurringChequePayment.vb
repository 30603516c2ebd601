''' <summary>
''' Manages recurring cheque payment templates by showing three lists: the templates, the payments
''' currently due, and the cash entries already applied, each filled from its own typed dataset by a
''' table adapter. Adding a template opens a separate form, and that form's UpdateGrid event makes
''' this form refill the template grid. Applying and cancelling each ask for confirmation, call a
''' DataAccess routine, and on success refill all three datasets. The due list is recalculated in
''' the database before it is reloaded, both after applying and whenever the third tab is selected.
''' </summary>
Public Class frmRecurringChequePayment
    ''' <summary>
    ''' Declared WithEvents so UpdateGrid from the add form is handled here; each new assignment
    ''' moves the handler to the newest instance.
    ''' </summary>
    Private WithEvents objRecurringBankPaymentAdd As frmRecurringBankPaymentAdd

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        ' The form shows itself on construction, so creating it is enough to display it.
        Me.Show()
    End Sub
#End Region

#Region "Form Events"
    Private Sub frmRecurringChequePayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CASHTableAdapter.Fill(Me.DsRECURRINGCASHAPPLIED.CASH)
        Me.RECURRINGCASHDUETableAdapter.Fill(Me.DsRECURRINGCASHDUE.RECURRINGCASHDUE)
        Me.RECURRINGCASHTableAdapter.Fill(Me.DsRecurringChequePayment.RECURRINGCASH)
    End Sub

#End Region

#Region "Toolbar"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Replacing the field detaches events from any earlier add form still open.
        objRecurringBankPaymentAdd = New frmRecurringBankPaymentAdd
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps the instance and its loaded data rather than disposing them.
        Me.Hide()
    End Sub
#End Region


#Region "Events"
    ''' <summary>
    ''' Only the templates dataset changes when a template is added, so the other two are left as
    ''' they are.
    ''' </summary>
    Private Sub objRecurringBankPaymentAdd_UpdateGrid() Handles objRecurringBankPaymentAdd.UpdateGrid
        'refill the templates grid
        Me.RECURRINGCASHTableAdapter.Fill(Me.DsRecurringChequePayment.RECURRINGCASH)
    End Sub
#End Region

#Region "Button Events"

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to apply all outstanding cheque payments ?") = False Then
            Exit Sub
        End If

        Dim booResult As Boolean

        ' On success the due grid is filled here and then refilled by RefreshChequePaymentsDue
        ' after the recalculation.
        booResult = DataAccess.dbApplyRecurringChequePaymentsDue()
        If booResult = True Then
            clsMessage.ShowInfo("Action successful", "Cheque payments generated successfully")
            Me.CASHTableAdapter.Fill(Me.DsRECURRINGCASHAPPLIED.CASH)
            Me.RECURRINGCASHDUETableAdapter.Fill(Me.DsRECURRINGCASHDUE.RECURRINGCASHDUE)
            Me.RECURRINGCASHTableAdapter.Fill(Me.DsRecurringChequePayment.RECURRINGCASH)

            RefreshChequePaymentsDue()
        Else
            clsMessage.ShowWarning("Action failed", "Cheque payments did not generate successfully")
        End If

    End Sub

    Private Sub RefreshChequePaymentsDue()
        Me.Cursor = Cursors.WaitCursor

        'calc and then fill grid
        Dim booResult As Boolean

        ' The grid is refilled only when the calculation succeeds.
        booResult = DataAccess.dbCalcRecurringChequePaymentsDue()
        If booResult = True Then
            Me.RECURRINGCASHDUETableAdapter.Fill(Me.DsRECURRINGCASHDUE.RECURRINGCASHDUE)
        Else
            clsMessage.ShowWarning("Action failed", "Cheque payments due could not be calculated")
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Index 2 is the third tab, so the due amounts are recalculated every time the user
        ' switches to it.
        If DirectCast(sender, TabControl).SelectedIndex = 2 Then
            RefreshChequePaymentsDue()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If (Not grdRecurringChequePayment.SelectedRows Is Nothing) AndAlso (grdRecurringChequePayment.SelectedRows.Count > 0) Then
            If (Not grdRecurringChequePayment.SelectedRows(0) Is Nothing) Then

                ' The ID is read from the first selected row before the user is asked to confirm.
                Dim lngID As Long = CLng(Val(grdRecurringChequePayment.SelectedRows(0).Cells("ID").Value))

                If clsMessage.ShowQuestion("Confirm action", "No further cheque payments will be generated from this entry if you continue.  Are you sure you wish to cancel this recurring cheque payment entry ?") = False Then
                    Exit Sub
                End If

                ' Cancelling affects all three lists, so every dataset is reloaded.
                If DataAccess.dbRecurringChequePaymentTransactionCancel(lngID) = True Then
                    'Refresh grid with parent details
                    clsMessage.ShowInfo("Action successful", "Recurring cheque payment entry cancelled")

                    CASHTableAdapter.Fill(Me.DsRECURRINGCASHAPPLIED.CASH)
                    Me.RECURRINGCASHDUETableAdapter.Fill(Me.DsRECURRINGCASHDUE.RECURRINGCASHDUE)
                    Me.RECURRINGCASHTableAdapter.Fill(Me.DsRecurringChequePayment.RECURRINGCASH)

                Else
                    clsMessage.ShowWarning("Action failed", "Recurring cheque payment entry was not cancelled successfully")
                End If
            End If
        End If
    End Sub

#End Region

End Class
