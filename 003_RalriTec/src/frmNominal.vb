''' <summary>
''' Lists nominal codes in a grid filled by a table adapter, and acts on the code held in the
''' selected-code text box. Clicking a row copies that row's code into the box, and edit, view and
''' delete then use it. The add/edit form is held in a WithEvents field, so its UpdateGrid event
''' refills the grid, restores the scroll position and selection, and raises UpdateList to
''' listeners. The constructor shows the form itself, so creating an instance is enough to display
''' it.
''' </summary>
Public Class frmNominal

    ''' <summary>
    ''' Raised only after an UpdateGrid from the add/edit form has refilled the grid; deleting a
    ''' code refills the grid without raising it.
    ''' </summary>
    Public Event UpdateList()

    Public Sub New()
        Call Me.InitializeComponent()
        Call Me.Show()
    End Sub

#Region "Button Click Codes"

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' Edit passes False and view passes True. Assigning the WithEvents field drops the handler
        ' from any earlier instance, so only the newest form's UpdateGrid refreshes this grid.
        objfrmNominalAdd = New frmNominalAdd(txtSelectedCode.Text, False)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        objfrmNominalAdd = New frmNominalAdd(txtSelectedCode.Text, True)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        objfrmNominalAdd = New frmNominalAdd
    End Sub

    Private Sub grdJournal_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellClick

        'sets the value from the first column
        'assumption code is the primary key and will always be on column 1
        If grdJournal.SelectedRows.Count > 0 Then
            ' Reads column 0 of the first selected row. With no row selected, the box keeps its
            ' previous value, so later actions use the last code clicked.
            txtSelectedCode.Text = grdJournal.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Hiding keeps this instance and its filled data, so it can be shown again.
        Me.Hide()
    End Sub

#End Region

#Region "Private functions to support button functionality"

    Private WithEvents objfrmNominalAdd As frmNominalAdd
    Private Sub objfrmNominalAdd_UpdateGrid() Handles objfrmNominalAdd.UpdateGrid

        Dim intLastDisplayed As Long = 0
        Dim intLastSelected As Long

        'Store the current grid state before refresh - so that we can restore to what it was before
        intLastDisplayed = grdJournal.FirstDisplayedScrollingRowIndex

        If Not grdJournal.SelectedRows Is Nothing AndAlso grdJournal.SelectedRows.Count > 0 Then
            If Not grdJournal.SelectedRows(0) Is Nothing Then

                intLastSelected = grdJournal.SelectedRows(0).Index
            End If
        End If

        'Refresh the grid
        Me.SpGetNominalCodesTableAdapter.Fill(Me.DsNominalCodes.spGetNominalCodes)

        'Restore the grid state to how it was before the refresh
        If intLastDisplayed > 0 Then
            grdJournal.FirstDisplayedScrollingRowIndex = intLastDisplayed
        End If
        ' intLastSelected defaults to 0, so a selection is restored only for rows after the first.
        ' For example, scrolled to row 3 with row 5 selected, the refill resets both and this
        ' restores them.
        If intLastSelected <> 0 Then
            grdJournal.Rows(intLastSelected).Selected = True
        End If

        'Send a message to the main menu forms listening for the update.
        RaiseEvent UpdateList()

    End Sub

    Private Sub frmNominal_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.SpGetNominalCodesTableAdapter.Fill(Me.DsNominalCodes.spGetNominalCodes)

    End Sub

#End Region

#Region "Print Menu Code"

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' MousePosition is in screen coordinates, which Show expects, so the menu opens at the
        ' cursor.
        Me.ContextMenuStrip1.Show(MousePosition)

    End Sub

    Private Sub NominalDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NominalDetailsToolStripMenuItem.Click

        Dim ReportParameters As New clsReportParameters(57)

        If Not grdJournal.SelectedRows Is Nothing AndAlso grdJournal.SelectedRows.Count > 0 Then
            If Not grdJournal.SelectedRows(0) Is Nothing Then
                ' sNominal is set only when a row is selected. Otherwise the report gets only what
                ' was built from 57.
                ReportParameters.sNominal = grdJournal.SelectedRows(0).Cells(0).Value 'find the selected rows value in the first coulmn
            End If
        End If

        Dim objfrmReports As New frmReports(ReportParameters)
    End Sub

#End Region

#Region "Double Click to View"

    ''' <summary>
    ''' Opens the add form with True for the code in the text box, the same as btnView.
    ''' Double-clicking a cell calls this.
    ''' </summary>
    Public Function doView() As Boolean

        'View the selected record.
        If Not grdJournal.SelectedRows Is Nothing AndAlso grdJournal.SelectedRows.Count > 0 Then
            If Not grdJournal.SelectedRows(0) Is Nothing Then

                Dim intRow As Long = grdJournal.SelectedRows(0).Index
            End If
        End If

        'Create the form
        objfrmNominalAdd = New frmNominalAdd(txtSelectedCode.Text, True)

    End Function

#End Region

#Region "Trial Balance Menu Code"

    Private Sub TrialBalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrialBalanceToolStripMenuItem.Click

        Dim objfrmReports As New frmReports(54)
    End Sub

#End Region

#Region "Budget report Menu Code"

    Private Sub BudgetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BudgetToolStripMenuItem.Click
        'Display the budget report
        Dim objfrmReports As New frmReports(120)
    End Sub

#End Region

#Region "Delete Nominal Account"

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        'Prompt the user for confirmation since their actions are irreversible.
        If clsMessage.ShowDeleteQuestion("Confirm action", "Are you sure you wish to delete this nominal code: " & txtSelectedCode.Text & " ?") = True Then

            Try

                ' The grid is refilled only when the delete returns True. An exception is logged
                ' and leaves the grid as it was.
                Dim Bl As Boolean = DataAccess.dbNominalDelete(txtSelectedCode.Text)
                If Bl = True Then
                    'If no errors found show message and refresh the grid
                    clsMessage.ShowInfo("Action successful", "The nominal code was deleted")
                    Me.SpGetNominalCodesTableAdapter.Fill(Me.DsNominalCodes.spGetNominalCodes)
                End If

            Catch ex As Exception

                Call General.LogError(ex)
            End Try
        End If
    End Sub

#End Region

#Region "Changes to nominal budgets"
    Private Sub btnBudget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBudget.Click

        'Display the nominal budgets form
        Dim objfrmNominalBudget As New frmNominalBudget()
        ' Each click creates and shows a separate budget form.
        objfrmNominalBudget.Show()

    End Sub

#End Region

#Region "Double click cell to view"
    Private Sub grdJournal_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellDoubleClick
        ' CellClick fires before CellDoubleClick, so the text box already holds the double-clicked
        ' row's code.
        doView()
    End Sub
#End Region


End Class
