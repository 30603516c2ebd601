' Manages recurring purchase invoices in a form with three grids, each backed by a table adapter:
' recurring purchase entries, entries currently due, and purchases. The database works through
' DataAccess calls: one calculates which entries are due, one turns them into invoices, and one
' cancels an entry. After each call succeeds, the form refills the affected tables. Adding an
' entry happens in a separate form, whose UpdateGrid event refills the recurring entries list.
Imports System.Data.SqlClient
Imports RalriTec.RalriTecClasses
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmRecurringPurchaseInvoice

    ''' <summary>
    ''' Declared WithEvents so its UpdateGrid event is handled below; assigning a new instance moves
    ''' the handler from the old instance to the new one.
    ''' </summary>
    Private WithEvents objRecurringPurchaseInvoiceAdd As frmRecurringPurchaseInvoiceAdd3

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Show()

    End Sub

    Private Sub frmRecurringPurchaseInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills all three grids once when the form first loads; later refreshes happen only
        ' through the button, tab and event handlers.
        Me.PURCHASESTableAdapter.Fill(Me.PribetiaCompareDataSet.PURCHASES)
        Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchaseInvsPending.RECURRINGPURCHASESDUE)

        Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchaseInvoice.RECURRINGPURCHASES)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        objRecurringPurchaseInvoiceAdd = New frmRecurringPurchaseInvoiceAdd3

    End Sub

    Private Sub objRecurringPurchaseInvoiceAdd_UpdateGrid() Handles objRecurringPurchaseInvoiceAdd.UpdateGrid
        Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchaseInvoice.RECURRINGPURCHASES)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hides rather than closes, so this instance and its loaded data stay available to be
        ' shown again.
        Me.Hide()
    End Sub

    Private Sub grdRecurringPurchaseInvoice_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click

        RefreshPurchInvsDue()

    End Sub

    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click

        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to invoice all purchase invoices due ?") Then

            ' Invoices are generated only after the user confirms; the return value alone decides
            ' the success or warning message.
            Dim result As Boolean = DataAccess.dbApplyRecurringPurchaseInvsDue

            If result Then
                clsMessage.ShowInfo("Action successful", "Invoices generated successfully")
                'Refresh
                RefreshPurchInvsDue()
                ' Reloads all three tables so the purchases, due and recurring grids show the
                ' database state after the invoicing step.
                Me.PURCHASESTableAdapter.Fill(Me.PribetiaCompareDataSet.PURCHASES)
                Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchaseInvsPending.RECURRINGPURCHASESDUE)
                Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchaseInvoice.RECURRINGPURCHASES)
            Else
                clsMessage.ShowWarning("Action failed", "Invoices did not generate successfully")
            End If


        End If

    End Sub

    Private Sub RefreshPurchInvsDue()

        Me.Cursor = Cursors.WaitCursor

        ' The due list is recalculated in the database first and refilled only if that succeeds;
        ' on failure the grid keeps its previous rows.
        Dim result As Boolean = DataAccess.dbCalcRecurringPurchaseInvsDue

        If result Then
            Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchaseInvsPending.RECURRINGPURCHASESDUE)
        Else
            clsMessage.ShowWarning("Action failed", "Invoices due could not be calculated")
        End If

        Me.Cursor = Cursors.Default


    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' SelectedIndex is zero-based, so 2 is the third tab; opening it recalculates the due list
        ' each time.
        If (CType(sender, TabControl)).SelectedIndex = 2 Then
            RefreshPurchInvsDue()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Requires at least one selected row; only the first selected row is cancelled, even when
        ' several are selected.
        If Not Me.grdRecurringPurchaseInvoice.SelectedRows Is Nothing AndAlso Me.grdRecurringPurchaseInvoice.SelectedRows.Count > 0 AndAlso Not Me.grdRecurringPurchaseInvoice.SelectedRows(0) Is Nothing Then
            ' Val parses leading numeric text, so an ID cell holding "17" gives 17, and
            ' non-numeric text gives 0.
            Dim intRecurringPurcahseID As Long = CLng(Val(Me.grdRecurringPurchaseInvoice.SelectedRows(0).Cells("ID").Value))

            Dim strMessage As String = "No further purchase invoices will be generated from this entry if you continue.  Are you sure you wish to cancel this recurring purchase invoice entry?"

            If clsMessage.ShowQuestion("Confirm action", strMessage) Then

                Dim result As Boolean = DataAccess.dbRecurringPurchaseTransactionCancel(intRecurringPurcahseID)

                If result Then
                    clsMessage.ShowInfo("Action successful", "Recurring purchase invoice entry cancelled")
                    Me.PURCHASESTableAdapter.Fill(Me.PribetiaCompareDataSet.PURCHASES)
                    Me.RECURRINGPURCHASESDUETableAdapter.Fill(Me.DsRecurringPurchaseInvsPending.RECURRINGPURCHASESDUE)
                    Me.RECURRINGPURCHASESTableAdapter.Fill(Me.DsRecurringPurchaseInvoice.RECURRINGPURCHASES)
                Else
                    clsMessage.ShowWarning("Action failed", "Recurring purchase invoice entry was not cancelled successfully")
                End If

            End If

        End If
    End Sub
End Class
