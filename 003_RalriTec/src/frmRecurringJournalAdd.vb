''' <summary>
''' Adds a recurring journal: the journal lines, the first date, the months between journals and
''' how many are posted. The constructor shows the form.
''' </summary>
Public Class frmRecurringJournalAdd

    Public Event UpdateGrid()

    ''' <summary>
    ''' One instance lives for the life of the form, and ReadEntries fills its debit and credit
    ''' collections each time OK is pressed.
    ''' </summary>
    Private objRecurringJournal As clsRecurringJournalTransaction

    Public Sub New()
        InitializeComponent()
        objRecurringJournal = New clsRecurringJournalTransaction
        Me.Show()
        ' Unlike the cheque payment form, this checks that gobjSystemSettings exists before
        ' reading the transaction date.
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteStart.Value = gobjSystemSettings.dTransactionDate
    End Sub

    Private Sub grdEntries_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEntries.CellEndEdit
        ' Totals are rebuilt by the shared frmJournalAdd helper after every cell edit.
        lblTotals.Text = frmJournalAdd.TotalsText(grdEntries)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' EndEdit commits the cell still being edited, so the totals and ReadEntries see its value
        ' and not the old one.
        grdEntries.EndEdit()
        lblTotals.Text = frmJournalAdd.TotalsText(grdEntries)
        If txtDescription.Text.Trim = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the description of the recurring journal")
            txtDescription.Focus()
            Exit Sub
        End If
        ' A False result ends the click here, and this method shows no message of its own.
        If Not frmJournalAdd.ReadEntries(grdEntries, objRecurringJournal.colDrEntries, objRecurringJournal.colCrEntries) Then Exit Sub

        With objRecurringJournal
            .sDescription = txtDescription.Text.Trim
            .dStart = dteStart.Value.Date
            .iInterval = CInt(nudInterval.Value)
            .iIterations = CInt(nudIterations.Value)
        End With

        ' On failure the form stays open, and the entries already read remain in the object's
        ' collections.
        If objRecurringJournal.Save() Then
            clsMessage.ShowInfo("Action successful", "The recurring journal was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The recurring journal was not saved successfully")
        End If
    End Sub

End Class
