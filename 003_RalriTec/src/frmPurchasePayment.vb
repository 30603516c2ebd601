' Lists purchase payments in a grid and opens the windows that add, edit, view, allocate and print
' them. Loading the form and each child window's UpdateGrid event refill the view from the dataset
' and sort it on its first column in descending order. The hidden text box txtSelectedTransNo
' holds the number of the last selected row, and the edit and view paths pass that number to the
' add/edit window. Child windows are kept in WithEvents fields so that their events are routed
' back here; assigning a new instance replaces the old one and its event wiring.
Partial Public Class frmPurchasePayment

    Public Sub New()
        MyBase.New()
        ' The Load handler is wired before InitializeComponent, and the constructor shows the form
        ' itself, so creating an instance is enough to open it.
        AddHandler Load, AddressOf frmPurchasePayment_Load
        InitializeComponent()
        Me.Show()
    End Sub


    Private Sub frmPurchasePayment_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Constraints are turned off before the fill so that rows from the view that break the
        ' dataset's keys or null rules do not raise errors while loading.
        Me.PPaymentDataSet1.EnforceConstraints = False
        VwPurchasePaymentTableAdapter.Fill(PPaymentDataSet1.vwPurchasePayment)
        ' A descending sort on column 0 puts the highest numbers first, and every refresh below
        ' repeats it.
        grdPurchasePayment.Sort(grdPurchasePayment.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hide leaves this instance alive, with its grid and fields intact.
        Me.Hide()

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Storing the new window in the WithEvents field hooks its OpenAgain and UpdateGrid events
        ' to the handlers below.
        objfrmPurchasePaymentAdd = New frmPurchasePaymentAdd()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Copies the number of the row selected now. If no row is selected, nothing is opened.
        If grdPurchasePayment.SelectedRows.Count > 0 Then
            txtSelectedTransNo.Text = grdPurchasePayment.SelectedRows(0).Cells(0).Value
        Else
            Exit Sub
        End If
        ' Edit passes False as the second argument, while doView passes True for the same number.
        objfrmPurchasePaymentAdd = New frmPurchasePaymentAdd(Val(txtSelectedTransNo.Text), False)

    End Sub

    Private Sub grdPurchasePayment_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPurchasePayment.CellClick
        If grdPurchasePayment.SelectedRows.Count > 0 Then
            ' Keeps the text box in step with the selection so that doView has a number even if
            ' the selection is later lost.
            txtSelectedTransNo.Text = grdPurchasePayment.SelectedRows(0).Cells(0).Value
        End If
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        doView()
    End Sub
    Private WithEvents objfrmPurchasePaymentAdd As frmPurchasePaymentAdd

    Private Sub objfrmPurchasePaymentAdd_OpenAgain(ByVal sBankCode As String) Handles objfrmPurchasePaymentAdd.OpenAgain
        ' Replaces the current add window with a new one built from the bank code it reports.
        objfrmPurchasePaymentAdd = New frmPurchasePaymentAdd(sBankCode)
    End Sub

    Private Sub objfrmPurchasePaymentAdd_UpdateGrid() Handles objfrmPurchasePaymentAdd.UpdateGrid
        VwPurchasePaymentTableAdapter.Fill(PPaymentDataSet1.vwPurchasePayment)
        grdPurchasePayment.Sort(grdPurchasePayment.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        ' The refill and re-sort can move the selection, so the number is read again from
        ' whichever row is now selected.
        If (Not (grdPurchasePayment.SelectedRows Is Nothing)) AndAlso (grdPurchasePayment.SelectedRows.Count > 0) AndAlso _
            (Not (grdPurchasePayment.SelectedRows.Item(0)) Is Nothing) Then
            txtSelectedTransNo.Text = grdPurchasePayment.SelectedRows.Item(0).Cells(0).Value
        End If

    End Sub

    Private Sub btnAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllocate.Click
        If (Not (grdPurchasePayment.SelectedRows Is Nothing)) AndAlso (grdPurchasePayment.SelectedRows.Count > 0) AndAlso _
        (Not (grdPurchasePayment.SelectedRows.Item(0)) Is Nothing) Then
            Dim iNum As Long
            Dim sAccount As String
            Dim amount As Double
            iNum = grdPurchasePayment.SelectedRows.Item(0).Cells.Item("Number").Value
            sAccount = grdPurchasePayment.SelectedRows.Item(0).Cells.Item("SuppCode").Value
            ' This is the unallocated remainder; for example, TotAmt 500 with Allocate 200 gives
            ' 300 to the allocation window.
            amount = grdPurchasePayment.SelectedRows.Item(0).Cells.Item("TotAmt").Value - _
                    grdPurchasePayment.SelectedRows.Item(0).Cells.Item("Allocate").Value
            objPurchaseAllocate = New frmPurchaseAllocate(iNum, sAccount, amount)
        End If

    End Sub

    Private WithEvents objPurchaseAllocate As frmPurchaseAllocate
    Private Sub objPurchaseAllocate_UpdateGrid() Handles objPurchaseAllocate.UpdateGrid
        Me.PPaymentDataSet1.EnforceConstraints = False
        VwPurchasePaymentTableAdapter.Fill(PPaymentDataSet1.vwPurchasePayment)
        grdPurchasePayment.Sort(grdPurchasePayment.Columns.Item(0), System.ComponentModel.ListSortDirection.Descending)
        ' Clearing the WithEvents field detaches its handler, so further events from that window
        ' are no longer handled here.
        objPurchaseAllocate = Nothing

        If (Not (grdPurchasePayment.SelectedRows Is Nothing)) AndAlso (grdPurchasePayment.SelectedRows.Count > 0) AndAlso _
                   (Not (grdPurchasePayment.SelectedRows.Item(0)) Is Nothing) Then
            txtSelectedTransNo.Text = grdPurchasePayment.SelectedRows.Item(0).Cells(0).Value
        End If

    End Sub

    Function doView() As Boolean

        If (Not (grdPurchasePayment.SelectedRows Is Nothing)) AndAlso (grdPurchasePayment.SelectedRows.Count > 0) AndAlso _
                            (Not (grdPurchasePayment.SelectedRows.Item(0)) Is Nothing) Then
            txtSelectedTransNo.Text = grdPurchasePayment.SelectedRows.Item(0).Cells(0).Value
        End If
        ' If no row is selected, the number last written to the text box is opened instead.
        objfrmPurchasePaymentAdd = New frmPurchasePaymentAdd(Val(txtSelectedTransNo.Text), True)
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report window gets only this number and is not kept in a field.
        Dim objfrmReoirts As New frmReports(118)
    End Sub

    Private Sub grdPurchasePayment_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPurchasePayment.CellDoubleClick
        ' A double click follows the same path as the View button.
        doView()
    End Sub
End Class
