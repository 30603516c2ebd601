' Lists purchase invoices in a grid and opens a detail form to add, edit or view them. The grid is
' filled from a table adapter and sorted by its first column, largest values first. The first cell
' of the selected row is copied into txtSelectedTransNo, and that text becomes the number passed
' to the detail form. The detail form is kept in a WithEvents field, so its OpenAgain and
' UpdateGrid events call back here to open another form or to refill the grid.
Partial Public Class frmPurchaseInvoice

    ''' <summary>
    ''' Each new assignment replaces the previous instance, so only events from the most recently
    ''' opened detail form are handled here.
    ''' </summary>
    Dim WithEvents objfrmPurchaseInvoiceAdd As frmPurchaseInvoiceAdd


    Public Sub New()
        ' The handler is attached before Show is called, so it is already in place when Load
        ' fires; callers only need New to get a visible form.
        AddHandler Me.Load, AddressOf frmPurchaseInvoice_Load

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Show()

    End Sub

    Private Sub frmPurchaseInvoice_Load(ByVal sender As Object, ByVal e As EventArgs)
        VwPurchaseInvoiceTableAdapter.Fill(PInvoiceDataSet1.vwPurchaseInvoice)
        ' Sorting right after each fill keeps the same order whether the grid was just loaded or
        ' refreshed by UpdateGrid.
        grdPurchaseInvoice.Sort(grdPurchaseInvoice.Columns(0), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'close form
        Me.Hide()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Unlike Edit and View, no number is passed to the detail form.
        objfrmPurchaseInvoiceAdd = New frmPurchaseInvoiceAdd()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If grdPurchaseInvoice.SelectedRows.Count > 0 Then
            txtSelectedTransNo.Text = CStr(grdPurchaseInvoice.SelectedRows(0).Cells(0).Value)
        Else
            Exit Sub
        End If
        ' Val turns non-numeric text into 0, so "105" gives 105L and "" gives 0L; False here
        ' versus True in doView is the only difference between Edit and View.
        objfrmPurchaseInvoiceAdd = New frmPurchaseInvoiceAdd(CLng(Val(txtSelectedTransNo.Text)), False)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        'view
        doView()

    End Sub

    Private Sub grdPurchaseInvoice_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPurchaseInvoice.CellClick
        'store selected trans no in hidden textbox 
        If grdPurchaseInvoice.SelectedRows.Count > 0 Then
            ' doView falls back on this stored number when no row is selected.
            txtSelectedTransNo.Text = CStr(grdPurchaseInvoice.SelectedRows(0).Cells(0).Value)
        End If
    End Sub

    Private Sub grdPurchaseInvoice_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPurchaseInvoice.CellContentClick

    End Sub

    Private Sub objfrmPurchaseInvoiceAdd_OpenAgain() Handles objfrmPurchaseInvoiceAdd.OpenAgain
        ' Replacing the field means the earlier form's events are no longer handled.
        objfrmPurchaseInvoiceAdd = New frmPurchaseInvoiceAdd()
    End Sub

    Private Sub objfrmPurchaseInvoiceAdd_UpdateGrid() Handles objfrmPurchaseInvoiceAdd.UpdateGrid
        'When Data inserted update the grid
        VwPurchaseInvoiceTableAdapter.Fill(PInvoiceDataSet1.vwPurchaseInvoice)
        grdPurchaseInvoice.Sort(grdPurchaseInvoice.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        ' After the refill and sort, the grid's current selection is copied rather than any
        ' earlier value.
        If Not grdPurchaseInvoice.SelectedRows Is Nothing AndAlso grdPurchaseInvoice.SelectedRows.Count > 0 Then
            If Not grdPurchaseInvoice.SelectedRows(0) Is Nothing Then
                'reselect original selected row
                txtSelectedTransNo.Text = CStr(grdPurchaseInvoice.SelectedRows(0).Cells(0).Value)
            End If
        End If

    End Sub

    Public Function doView() As Boolean
        'view
        If Not grdPurchaseInvoice.SelectedRows Is Nothing AndAlso grdPurchaseInvoice.SelectedRows.Count > 0 Then
            If Not grdPurchaseInvoice.SelectedRows(0) Is Nothing Then
                txtSelectedTransNo.Text = CStr(grdPurchaseInvoice.SelectedRows(0).Cells(0).Value)
            End If
        End If
        ' If nothing is selected, the last stored number is reused, and empty text becomes 0; the
        ' result is False in every case.
        objfrmPurchaseInvoiceAdd = New frmPurchaseInvoiceAdd(CLng(Val(txtSelectedTransNo.Text)), True)
        Return False
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Only the fixed value 118L is passed; no invoice number from the grid goes to the report
        ' form.
        Dim frm As New frmReports(118L)
    End Sub

    Private Sub grdPurchaseInvoice_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPurchaseInvoice.CellDoubleClick
        ' A double-click works the same as the View button.
        doView()
    End Sub
End Class
