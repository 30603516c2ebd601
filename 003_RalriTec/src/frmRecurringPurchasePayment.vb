''' <summary>
''' Form that manages recurring purchase payments through three datasets: the recurring entries, the
''' payments currently due, and the purchases already applied. Load fills all three. Adding an entry
''' opens a separate form whose UpdateGrid event refills only the entries. Applying and cancelling
''' call DataAccess routines and then refill the affected data. Payments due are recalculated in the
''' database before being reloaded, both after applying and whenever the third tab is selected.
''' </summary>
Public Class frmRecurringPurchasePayment

    ''' <summary>
    ''' WithEvents lets the UpdateGrid handler bind to whichever add form is currently assigned
    ''' here.
    ''' </summary>
    Private WithEvents objRecurringPurchasePaymentAdd As frmRecurringPurchasePaymentAdd

    ''' <summary>
    ''' The constructor shows the form itself, so creating an instance is enough to display it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.Show()
    End Sub

    Private Sub frmRecurringPurchasePayment_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.PURCHASESTableAdapter.Fill(Me.DsRecurringPurchasePaysApplied.PURCHASES)

        Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchasePaysPending.RECURRINGPURCHASESDUE)

        Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchasePayment.RECURRINGPURCHASES)

    End Sub

    ''' <summary>
    ''' Only the entries dataset is refilled; the due and applied grids keep their rows until a tab
    ''' change or cancel.
    ''' </summary>
    Private Sub objRecurringPurchasePaymentAdd_UpdateGrid() Handles objRecurringPurchasePaymentAdd.UpdateGrid
        Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchasePayment.RECURRINGPURCHASES)
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Hiding rather than closing keeps this instance and its loaded data for reuse.
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' Each click replaces the field, so only the most recently created add form's UpdateGrid
        ' event is handled.
        Me.objRecurringPurchasePaymentAdd = New frmRecurringPurchasePaymentAdd()
    End Sub

    Private Sub btnApply_Click(sender As System.Object, e As System.EventArgs) Handles btnApply.Click

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to apply all outstanding purchase payments ?") = True Then
            ' After success, only the due list is recalculated and reloaded; the applied purchases
            ' grid is not refilled here.
            Dim bResult As Boolean = DataAccess.dbApplyRecurringPurchasePaysDue()
            If bResult = True Then
                clsMessage.ShowInfo("Action successful", "Recurring purchase payments were generated")
                Call RefreshPurchPaysDue()
            Else
                clsMessage.ShowWarning("Action failed", "Payments did not generate successfully")
            End If
        End If

    End Sub

    Private Sub RefreshPurchPaysDue()

        Me.Cursor = Cursors.WaitCursor

        Dim bResult As Boolean = DataAccess.dbCalcRecurringPurchasePaysDue()
        ' On failure the due grid keeps its previous rows.
        If bResult Then
            Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchasePaysPending.RECURRINGPURCHASESDUE)
        Else
            clsMessage.ShowWarning("Action failed", "Payments due could not be calculated")
        End If

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Index 2 is the third tab, so due payments are recalculated each time that tab is
        ' selected.
        If CType(sender, TabControl).SelectedIndex = 2 Then
            Call RefreshPurchPaysDue()
        End If

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        ' Only the first selected row is cancelled, even when several are selected.
        If grdRecurringPurchasePayment.SelectedRows IsNot Nothing AndAlso grdRecurringPurchasePayment.SelectedRows.Count > 0 Then
            If grdRecurringPurchasePayment.SelectedRows(0) IsNot Nothing Then
                ' Val turns an empty or non-numeric ID cell into 0.
                Dim intID As Long = CLng(Val(grdRecurringPurchasePayment.SelectedRows(0).Cells("ID").Value))
                If clsMessage.ShowQuestion("Confirm action", "No further purchase payments will be generated from this entry if you continue.  Are you sure you wish to cancel this recurring purchase payment entry ?") = True Then
                    If DataAccess.dbRecurringPurchaseTransactionCancel(intID) = True Then
                        clsMessage.ShowInfo("Action successful", "The recurring purchase payment entry was cancelled")
                        ' Cancelling can change entries, due and applied data, so all three
                        ' datasets are refilled.
                        Me.PURCHASESTableAdapter.Fill(Me.DsRecurringPurchasePaysApplied.PURCHASES)
                        Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchasePaysPending.RECURRINGPURCHASESDUE)
                        Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchasePayment.RECURRINGPURCHASES)
                    Else
                        clsMessage.ShowWarning("Action failed", "Recurring purchase payment entry was not cancelled successfully")
                    End If
                End If
            End If
        End If

    End Sub

End Class
