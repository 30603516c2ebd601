' Lists client bank transactions in a grid sorted by its first column descending, and keeps the
' first-cell value of the selected row in txtSelectedTransNo. Either constructor shows the form at
' once. The two-argument constructor switches to category allocation mode: it loads only rows for
' a given matter and category and hides the standard button panel. Add, Edit and View open
' frmClientTransactionAdd, whose UpdateGrid and OpenAgain events are handled here to reload the
' grid or open a new blank entry form. In allocation mode the select button hides the form and
' raises TranSelected, so a listener must attach before the user picks.
Imports System.ComponentModel
Imports System.Configuration.ConfigurationManager

Public Class frmClientTransaction

    ''' <summary>
    ''' True only after the two-argument constructor, and the Load handler reads it to choose which
    ''' fill to run.
    ''' </summary>
    Public bCBCategoryAllocate As Boolean

    ''' <summary>
    ''' Matter and category filter values passed to FillForCBCategoryAllocate when the form is in
    ''' allocation mode.
    ''' </summary>
    Public sCBMatter As String
    Public sCBCategory As String

    ''' <summary>
    ''' Carries the number parsed from txtSelectedTransNo with Val, which gives 0 when the box is
    ''' empty or not numeric.
    ''' </summary>
    Public Event TranSelected(ByVal lTransNo As Long)

    ''' <summary>
    ''' Held WithEvents so that the entry form's UpdateGrid and OpenAgain events reach the handlers
    ''' below. Each new assignment replaces the instance whose events are heard.
    ''' </summary>
    Private WithEvents objfrmClientTransactionAdd As frmClientTransactionAdd
    Private WithEvents objfrmClientTransactionMultAdd As frmClientTransactionMultAdd
    Sub New()
        ' The Load handler is attached before Show, because Show raises Load and that is what
        ' fills the grid.
        AddHandler Me.Load, AddressOf frmClientTransaction_Load
        InitializeComponent()
        Me.Show()
    End Sub

    Sub New(ByVal sMatter As String, ByVal sCategory As String)
        AddHandler Me.Load, AddressOf frmClientTransaction_Load
        InitializeComponent()
        ' The flags are set before Show, since Load runs during Show and reads them to pick the
        ' filtered fill.
        bCBCategoryAllocate = True
        sCBMatter = sMatter
        sCBCategory = sCategory
        Me.pnlControlStandard.Visible = False
        Me.Text = "Client Bank Transaction Category Allocation"
        Me.Show()
    End Sub


    Private Sub frmClientTransaction_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Constraint checking is switched off before filling, so the dataset does not enforce its
        ' constraints on the rows the fill returns.
        Me.PribetiaDataSet2.EnforceConstraints = False
        If bCBCategoryAllocate Then
            Me.CLIENTBANKTableAdapter.FillForCBCategoryAllocate(Me.PribetiaDataSet2.CLIENTBANK, sCBMatter, sCBCategory)
        Else
            Me.CLIENTBANKTableAdapter.Fill(Me.PribetiaDataSet2.CLIENTBANK)
        End If
        ' After the descending sort on column 0, the first cell of the selected row, if any, is
        ' copied to the text box.
        Me.grdClientTrans.Sort(grdClientTrans.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        objfrmClientTransactionAdd = New frmClientTransactionAdd
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub btnAddMultiple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMultiple.Click
        objfrmClientTransactionMultAdd = New frmClientTransactionMultAdd
        objfrmClientTransactionMultAdd.Show()
    End Sub

    ''' <summary>
    ''' Uses the current selection's number when a row is selected, otherwise the last stored
    ''' number. It then opens the entry form with True as the second argument.
    ''' </summary>
    Function doView() As Boolean
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        End If
        objfrmClientTransactionAdd = New frmClientTransactionAdd(Val(txtSelectedTransNo.Text), True)
    End Function
    Private Sub grdClientTrans_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientTrans.CellClick
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        Else
            Exit Sub
        End If
        ' Opens the same entry form as View, but with False as the second argument.
        objfrmClientTransactionAdd = New frmClientTransactionAdd(Val(txtSelectedTransNo.Text), False)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub


    ''' <summary>
    ''' Drops the reference and opens a new form through the parameterless constructor, so later
    ''' events come from the new instance.
    ''' </summary>
    Private Sub objfrmClientTransactionAdd_OpenAgain() Handles objfrmClientTransactionAdd.OpenAgain
        objfrmClientTransactionAdd = Nothing
        objfrmClientTransactionAdd = New frmClientTransactionAdd
    End Sub

    Private Sub objfrmClientTransactionAdd_UpdateGrid() Handles objfrmClientTransactionAdd.UpdateGrid
        ' The scroll position, selected index and selected first-cell value are captured here
        ' because the refill and sort below rebuild the grid's rows.
        Dim dCurrentScrollingRow As Integer = grdClientTrans.FirstDisplayedScrollingRowIndex
        Dim lSelectedRow As Long
        Dim oSelectedTransNo As Object = Nothing
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            lSelectedRow = grdClientTrans.SelectedRows(0).Index
            oSelectedTransNo = grdClientTrans.SelectedRows(0).Cells(0).Value
        Else
            lSelectedRow = 0
        End If

        Me.PribetiaDataSet2.EnforceConstraints = False
        Me.CLIENTBANKTableAdapter.Fill(Me.PribetiaDataSet2.CLIENTBANK)

        Me.grdClientTrans.Sort(grdClientTrans.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        ' Restoring runs only when the saved index is above zero. The row is found again by
        ' matching its first-cell value. For example, if number 57 sat at index 3 and a new row
        ' sorts above it, the loop finds 57 at index 4. If no row matches, the old index is
        ' reused.
        If lSelectedRow > 0 Then
            For Each oRow As System.Windows.Forms.DataGridViewRow In grdClientTrans.Rows
                If oSelectedTransNo IsNot Nothing AndAlso Object.Equals(oRow.Cells(0).Value, oSelectedTransNo) Then
                    lSelectedRow = oRow.Index
                    Exit For
                End If
            Next
            ' The old scroll position is restored before the row is selected.
            grdClientTrans.FirstDisplayedScrollingRowIndex = dCurrentScrollingRow
            grdClientTrans.Rows(lSelectedRow).Selected = True
        End If
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    ''' <summary>
    ''' Reloads and re-sorts the grid, but unlike the single-entry handler it does not restore the
    ''' selection or the scroll position.
    ''' </summary>
    Private Sub objfrmClientTransactionMultAdd_UpdateGrid() Handles objfrmClientTransactionMultAdd.UpdateGrid
        Me.PribetiaDataSet2.EnforceConstraints = False
        Me.CLIENTBANKTableAdapter.Fill(Me.PribetiaDataSet2.CLIENTBANK)

        Me.grdClientTrans.Sort(grdClientTrans.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        If grdClientTrans.SelectedRows IsNot Nothing AndAlso grdClientTrans.SelectedRows.Count > 0 AndAlso grdClientTrans.SelectedRows(0) IsNot Nothing Then
            txtSelectedTransNo.Text = grdClientTrans.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim objfrmReport As frmReports
        ' The report form instance is kept only in this local variable.
        objfrmReport = New frmReports(119)
    End Sub

    Private Sub btnCBCategorySelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCBCategorySelect.Click
        ' The form hides before the event is raised. The number sent is whatever
        ' txtSelectedTransNo holds at that moment, or 0 through Val when it is empty.
        Me.Hide()
        RaiseEvent TranSelected(Val(txtSelectedTransNo.Text))
    End Sub

    Private Sub btnCBCategoryCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCBCategoryCancel.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A double-click takes the same path as the View button, through doView.
    ''' </summary>
    Private Sub grdClientTrans_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientTrans.CellDoubleClick
        doView()
    End Sub
End Class
