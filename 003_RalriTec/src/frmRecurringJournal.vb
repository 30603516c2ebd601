''' <summary>
''' Manages recurring journal entries through three datasets: the recurring headers, the journals
''' due, and the journals already applied. The constructor shows the form itself, and Load fills all
''' three tables with constraints switched off. Scanning, switching to the third tab, or applying
''' all call RefreshJournalsDue, which asks DataAccess to recalculate the due journals before
''' reloading that table. Apply and cancel change data through DataAccess, then refill the applied
''' journal and header tables so the grids match the stored data. The add form raises UpdateGrid,
''' which refills only the header table.
''' </summary>
Public Class frmRecurringJournal

    ''' <summary>
    ''' WithEvents lets this form handle UpdateGrid; each Add click reassigns it, so only the newest
    ''' add form's events are handled.
    ''' </summary>
    Private WithEvents objfrmRecurringJournalAdd As frmRecurringJournalAdd

    Public Sub New()
        InitializeComponent()
        Me.Show()
    End Sub

    Private Sub frmRecurringJournal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Constraints are off before filling, so rows breaking the datasets' keys or relations
        ' load without throwing.
        DsRecurringJournal.EnforceConstraints = False
        DsRecurringJournalDue.EnforceConstraints = False
        DsRecurringJournalApplied.EnforceConstraints = False
        JOURNALTableAdapter.Fill(DsRecurringJournalApplied.JOURNAL)
        RECURRINGJOURNALDUETableAdapter.Fill(DsRecurringJournalDue.RECURRINGJOURNALDUE)
        RECURRINGJOURNALHEADERTableAdapter.Fill(DsRecurringJournal.RECURRINGJOURNALHEADER)
    End Sub


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click

        ' Creating the add form is all this does; its UpdateGrid event later refreshes the header
        ' grid.
        objfrmRecurringJournalAdd = New frmRecurringJournalAdd
    End Sub

    Private Sub objfrmRecurringJournalAdd_UpdateGrid() Handles objfrmRecurringJournalAdd.UpdateGrid
        Me.RECURRINGJOURNALHEADERTableAdapter.Fill(Me.DsRecurringJournal.RECURRINGJOURNALHEADER)
    End Sub

    Private Sub btnScan_Click(sender As System.Object, e As System.EventArgs) Handles btnScan.Click
        RefreshJournalsDue()
    End Sub

    Private Sub RefreshJournalsDue()

        Me.Cursor = Cursors.WaitCursor
        ' The due table is refilled only when the recalculation succeeds; on failure the old rows
        ' stay and a warning is shown.
        Dim blnCreated As Boolean = DataAccess.dbCalcRecurringJournalsDue()
        If blnCreated Then
            Me.RECURRINGJOURNALDUETableAdapter.Fill(Me.DsRecurringJournalDue.RECURRINGJOURNALDUE)
        Else
            clsMessage.ShowWarning("Action failed", "Journals due could not be calculated")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnApply_Click(sender As System.Object, e As System.EventArgs) Handles btnApply.Click
        If clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to apply all outstanding journals ?") = True Then
            Dim blnProcessed As Boolean = DataAccess.dbApplyRecurringJournalsDue()
            If blnProcessed = True Then
                clsMessage.ShowInfo("Action successful", "Journals were generated successfully")
                Me.JOURNALTableAdapter.Fill(Me.DsRecurringJournalApplied.JOURNAL)
                Me.RECURRINGJOURNALHEADERTableAdapter.Fill(Me.DsRecurringJournal.RECURRINGJOURNALHEADER)
                ' Runs after the apply, so the due tab is recalculated rather than left showing
                ' the list from before it.
                RefreshJournalsDue()
            Else
                clsMessage.ShowWarning("Action failed", "Journals did not generate successfully")
            End If
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        With CType(sender, TabControl)
            ' Index 2 is the third tab, so every visit to it recalculates the journals due.
            If .SelectedIndex = 2 Then
                RefreshJournalsDue()
            End If
        End With
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        'get current id selected
        If grdRecurringPurchasePayment.SelectedRows IsNot Nothing AndAlso _
            grdRecurringPurchasePayment.SelectedRows.Count > 0 AndAlso _
            grdRecurringPurchasePayment.SelectedRows(0) IsNot Nothing Then

            ' Val reads leading digits, so "12abc" gives 12 and non-numeric text gives 0.
            Dim strRecurringID As Long = CLng(Val(grdRecurringPurchasePayment.SelectedRows(0).Cells("ID").Value))

            'ask are you sure you wish to cancel ?
            If clsMessage.ShowQuestion("Confirm action", "No further journals will be generated from this entry if you continue.  Are you sure you wish to cancel this recurring journal entry ?") = True Then

                Dim blnDeleted As Boolean = DataAccess.dbRecurringJournalTransactionCancel(strRecurringID)
                If blnDeleted = True Then
                    clsMessage.ShowInfo("Action successful", "Recurring journal entry was cancelled")

                    'refresh data from server
                    Me.JOURNALTableAdapter.Fill(Me.DsRecurringJournalApplied.JOURNAL)
                    Me.RECURRINGJOURNALHEADERTableAdapter.Fill(Me.DsRecurringJournal.RECURRINGJOURNALHEADER)
                Else
                    clsMessage.ShowWarning("Action failed", "Recurring journal entry was not cancelled successfully")
                End If
            End If
        End If
    End Sub

End Class
