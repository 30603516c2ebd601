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

        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If Me.grdJournal.SelectedRows IsNot Nothing AndAlso Me.grdJournal.SelectedRows.Count > 0 AndAlso Me.grdJournal.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = Me.grdJournal.SelectedRows(0).Cells("TransID").Value
        Else
            Exit Sub
        End If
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
        Dim objSelectedTransID As Object = Nothing
        If Me.grdJournal.SelectedRows IsNot Nothing AndAlso Me.grdJournal.SelectedRows.Count > 0 AndAlso Me.grdJournal.SelectedRows(0) IsNot Nothing Then
            lngSelectedRow = Me.grdJournal.SelectedRows(0).Index
            objSelectedTransID = Me.grdJournal.SelectedRows(0).Cells("TransID").Value
        End If


        ' Turned off so Fill does not throw when loaded rows break the dataset's constraints.
        Me.JournalDataSet1.EnforceConstraints = False
        Me.JOURNALTableAdapter.Fill(Me.JournalDataSet1.JOURNAL)

        ' Get the latest to appear at the top of the list so the user sees the new trans
        ' of interest at the top of the screen.
        grdJournal.Sort(grdJournal.Columns(0), ListSortDirection.Descending)

        ' Only a positive index is restored, so nothing is restored when the top row was
        ' first or the grid was empty.
        If lngFirstDispRow > 0 Then
            grdJournal.FirstDisplayedScrollingRowIndex = lngFirstDispRow
        End If
        ' Restores by TransID, not row position, so the same journal stays selected after
        ' refill and sort. A top-row selection is left to the grid, which selects the newest.
        If lngSelectedRow > 0 Then
            For Each objRow As System.Windows.Forms.DataGridViewRow In grdJournal.Rows
                If Object.Equals(objRow.Cells("TransID").Value, objSelectedTransID) Then
                    objRow.Selected = True
                    Exit For
                End If
            Next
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
