Imports System.ComponentModel

Public Class frmJournal

    Private WithEvents objfrmJournalAdd As frmJournalAdd

    Public Sub New()

        AddHandler Me.Load, AddressOf frmJournal_Load
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Show()

    End Sub

    Private Sub frmJournal_Load(ByVal sender As Object, ByVal e As EventArgs)
        Me.JournalDataSet1.EnforceConstraints = False
        Me.JOURNALTableAdapter.Fill(Me.JournalDataSet1.JOURNAL)
        grdJournal.Sort(grdJournal.Columns(0), ListSortDirection.Descending)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hidden, not closed, so the instance is kept.
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Assigning to the WithEvents field hooks UpdateGrid, so a save refreshes this list.
        objfrmJournalAdd = New frmJournalAdd

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        ' Val gives 0 when no row has been clicked yet.
        objfrmJournalAdd = New frmJournalAdd(Val(txtSelectedTransNo.Text), False)

    End Sub

    Private Sub grdJournal_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellClick

        If Me.grdJournal.SelectedRows IsNot Nothing AndAlso Me.grdJournal.SelectedRows.Count > 0 AndAlso Me.grdJournal.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = Me.grdJournal.SelectedRows(0).Cells("TransID").Value
        End If

    End Sub

    Public Function doView() As Boolean

        If Me.grdJournal.SelectedRows IsNot Nothing AndAlso Me.grdJournal.SelectedRows.Count > 0 AndAlso Me.grdJournal.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = Me.grdJournal.SelectedRows(0).Cells("TransID").Value
        End If

        objfrmJournalAdd = New frmJournalAdd(Val(txtSelectedTransNo.Text), True)

    End Function

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        doView()

    End Sub

    Private Sub objfrmJournalAdd_UpdateGrid() Handles objfrmJournalAdd.UpdateGrid

        ' Scroll and selection are read before Fill, because ClearBeforeFill empties the table and
        ' the grid loses both.
        Dim lngFirstDispRow As Long = grdJournal.FirstDisplayedScrollingRowIndex
        Dim lngSelectedRow As Long
        If Me.grdJournal.SelectedRows IsNot Nothing AndAlso Me.grdJournal.SelectedRows.Count > 0 AndAlso Me.grdJournal.SelectedRows(0) IsNot Nothing Then
            lngSelectedRow = Me.grdJournal.SelectedRows(0).Index
        End If


        ' Turned off so Fill does not throw when loaded rows break the dataset's constraints.
        Me.JournalDataSet1.EnforceConstraints = False
        Me.JOURNALTableAdapter.Fill(Me.JournalDataSet1.JOURNAL)

        ' Get the latest to appear at the top of the list so the user sees the new trans
        ' of interest at the top of the screen.
        grdJournal.Sort(grdJournal.Columns(0), ListSortDirection.Descending)

        ' A Long used as a condition is False at zero, so nothing is restored when the top row was
        ' first.
        If lngFirstDispRow Then
            grdJournal.FirstDisplayedScrollingRowIndex = lngFirstDispRow
        End If
        ' Restores by row position, not TransID, so after refill and sort this row may hold
        ' another journal.
        If lngSelectedRow Then
            grdJournal.Rows.Item(lngSelectedRow).Selected = True
        End If

        objfrmJournalAdd = Nothing

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim objReports As frmReports = New frmReports(60)

    End Sub


    Private Sub grdJournal_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdJournal.CellDoubleClick

        doView()

    End Sub
End Class
