''' <summary>
''' Lets the user edit a twelve-month budget for each nominal code in a grid and save it. Loading
''' fills the grid from a stored-procedure dataset, and editing a month cell recalculates that row's
''' Current total. OK copies each row into a clsNominal and calls SaveBudget, then shows one success
''' or failure message. Both buttons hide the form rather than close it.
''' </summary>
Public Class frmNominalBudget

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' bOK stays True only if SaveBudget returns True for every row; one failed row makes the
        ' whole save report failure, though the other rows are still saved.
        Dim bOK As Boolean = True
        Try
            For Each oRow As DataGridViewRow In grdJournal.Rows
                ' Cell 0 supplies the code; cell 1 is never read, and cells 2 to 15 map in order
                ' to comparative, current and months one to twelve.
                Dim oNominal As New clsNominal(oRow.Cells(0).Value.ToString)
                oNominal.fComparative = oRow.Cells(2).Value
                oNominal.fCurrent = oRow.Cells(3).Value
                oNominal.fMonth1 = oRow.Cells(4).Value
                oNominal.fMonth2 = oRow.Cells(5).Value
                oNominal.fMonth3 = oRow.Cells(6).Value
                oNominal.fMonth4 = oRow.Cells(7).Value
                oNominal.fMonth5 = oRow.Cells(8).Value
                oNominal.fMonth6 = oRow.Cells(9).Value
                oNominal.fMonth7 = oRow.Cells(10).Value
                oNominal.fMonth8 = oRow.Cells(11).Value
                oNominal.fMonth9 = oRow.Cells(12).Value
                oNominal.fMonth10 = oRow.Cells(13).Value
                oNominal.fMonth11 = oRow.Cells(14).Value
                oNominal.fMonth12 = oRow.Cells(15).Value
                If Not oNominal.SaveBudget Then bOK = False
            Next
            If bOK Then
                clsMessage.ShowInfo("Action successful", "The budget was saved")
            Else
                clsMessage.ShowWarning("Action failed", "Budget was not saved successfully")
            End If
        Catch ex As Exception
            clsMessage.ShowWarning("Action failed", "Budget was not saved successfully")
        End Try
        ' Runs after success, failure or exception alike.
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub frmNominalBudget_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill replaces the rows on each load. The Budget column shows the saved total
        ' (Current) and is summed again when a month is edited.
        Me.SpGetNominalCodesTableAdapter.Fill(Me.DsNominalCodes.spGetNominalCodes)
    End Sub

    Private Sub grdJournal_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellContentClick

    End Sub

    Private Sub grdJournal_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellValueChanged
        ' Header cells report a row index of -1.
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Writing cell 3 raises this event again, but 3 is outside the month range, so it does not
        ' recurse.
        If e.ColumnIndex >= 4 And e.ColumnIndex <= 15 Then
            ' For example, twelve months of 100 set Current to 1200.
            grdJournal.Rows(e.RowIndex).Cells(3).Value = grdJournal.Rows(e.RowIndex).Cells(4).Value + _
                grdJournal.Rows(e.RowIndex).Cells(5).Value + _
                grdJournal.Rows(e.RowIndex).Cells(6).Value + _
                grdJournal.Rows(e.RowIndex).Cells(7).Value + _
                grdJournal.Rows(e.RowIndex).Cells(8).Value + _
                grdJournal.Rows(e.RowIndex).Cells(9).Value + _
                grdJournal.Rows(e.RowIndex).Cells(10).Value + _
                grdJournal.Rows(e.RowIndex).Cells(11).Value + _
                grdJournal.Rows(e.RowIndex).Cells(12).Value + _
                grdJournal.Rows(e.RowIndex).Cells(13).Value + _
                grdJournal.Rows(e.RowIndex).Cells(14).Value + _
                grdJournal.Rows(e.RowIndex).Cells(15).Value
            grdJournal.Refresh()
        End If
    End Sub
End Class
