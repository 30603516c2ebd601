''' <summary>
''' Lists the sale records of one client and matter within a date range, filtered by kind: credit
''' notes, discounts or cash receipts. It also opens allocate or deallocate windows for the selected
''' row. Loading, the three kind buttons, the show-allocated box, the refresh button and both child
''' windows' UpdateGrid events all end in RefreshGrid. RefreshGrid fetches again from DataAccess,
''' filters and rebinds the grid. The shared field cashType decides which kind RefreshGrid keeps, so
''' each kind handler sets it before refreshing. The constructor shows the form itself, and closing
''' only hides it.
''' </summary>
Public Class frmCashReceiptsPayment
    Public Enum CashTypes
        ''' <summary>
        ''' Numbering starts at 1, so a cashType left at its default of 0 would match no branch in
        ''' RefreshGrid and leave the grid empty.
        ''' </summary>
        enumCashTypes_CreditNotes = 1
        enumCashTypes_Discounts
        enumCashTypes_CashReceipts
    End Enum
    Private WithEvents objCashReceiptsAllocate As frmCashReceiptsAllocate
    Private WithEvents objCashReceiptsDeAllocate As frmCashReceiptsDeAllocate
    ''' <summary>
    ''' Client and matter are fixed at construction and bound every DataAccess fetch on this form.
    ''' </summary>
    Private msClient As String
    Private msMatter As String
    Private cashType As CashTypes

#Region "Constructor"

    Public Sub New(ByVal sClient As String, ByVal sMatter As String)
        MyBase.New()
        ' Load is wired here rather than with Handles, and it fires during Me.Show below to run
        ' the first RefreshGrid.
        AddHandler Load, AddressOf frmCashReceiptsPayment_Load

        'This call is required by Windows Forms Designer.
        InitializeComponent()

        msClient = sClient
        msMatter = sMatter
        ' Both date pickers are reset before Show, because their DateValue bounds the query made
        ' on load.
        dteNFromDate.Reset()
        dteNToDate.Reset()
        ' This must be set before Show, since Show raises Load and RefreshGrid reads cashType.
        cashType = CashTypes.enumCashTypes_CreditNotes

        'Show Form
        Me.Show()
    End Sub

#End Region

    '
    '   Event Handlers
    '
    Private Sub frmCashReceiptsPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshGrid()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps this instance and its state alive for reuse.
        Me.Hide()
    End Sub
    Private Sub radCreidtNotes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCreditNotes.CheckedChanged
        ' CheckedChanged fires on the button being cleared too, so this Checked test refreshes
        ' only once per switch.
        If radCreditNotes.Checked Then
            cashType = CashTypes.enumCashTypes_CreditNotes
            RefreshGrid()
        End If
    End Sub
    Private Sub radDiscounts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDiscounts.CheckedChanged
        If radDiscounts.Checked Then
            cashType = CashTypes.enumCashTypes_Discounts
            RefreshGrid()
        End If
    End Sub
    Private Sub radCashReceipts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCashReceipts.CheckedChanged
        If radCashReceipts.Checked Then
            cashType = CashTypes.enumCashTypes_CashReceipts

            ' The same data is fetched to warn about open credit notes: type "I", negative total,
            ' larger in size than the allocated amount. For example, a total of -100 with -40
            ' allocated gives 100 > 40, so the warning shows. Exit For limits it to one message.
            Dim receipts As List(Of clsSaleRecipt) = DataAccess.dbGetUnallocatedSaleRecipts(dteNFromDate.DateValue, dteNToDate.DateValue, msClient, msMatter)
            For Each receipt As clsSaleRecipt In receipts
                If receipt.Type = "I" And receipt.TotalAmount < 0 And Math.Abs(receipt.TotalAmount) > Math.Abs(receipt.Allocated) Then
                    MessageBox.Show("Unallocated credit notes exist! It is recommended that you go back and allocate these credit notes before proceeding with cash receipt allocations.", "Credit Notes Allocation!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit For
                End If
            Next
            RefreshGrid()
        End If
    End Sub
    Private Sub btnAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllocate.Click
        Dim dTotal As Double
        Dim lInvoiceNo As Long
        Dim sClient, sMatter As String

        If grdCashReceiptsPayment.SelectedRows IsNot Nothing AndAlso grdCashReceiptsPayment.SelectedRows.Count > 0 AndAlso grdCashReceiptsPayment.SelectedRows(0) IsNot Nothing Then
            ' Absolute values make negative credit notes compare like positive rows: a total of
            ' -100 with -100 allocated counts as fully allocated.
            If Math.Abs(grdCashReceiptsPayment.SelectedRows(0).Cells("TotalAmount").Value) = Math.Abs(grdCashReceiptsPayment.SelectedRows(0).Cells("Allocated").Value) Then
                MessageBox.Show("This item cannot be allocated because it is already fully allocated!", "Cannot Allocate Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                sClient = grdCashReceiptsPayment.SelectedRows(0).Cells("ACCNO").Value
                sMatter = grdCashReceiptsPayment.SelectedRows(0).Cells("MATTERNO").Value
                lInvoiceNo = grdCashReceiptsPayment.SelectedRows(0).Cells("INVNO").Value
                ' The remainder is signed, and Math.Abs below passes its size: a total of -100
                ' with -30 allocated gives -70, passed as 70.
                dTotal = grdCashReceiptsPayment.SelectedRows(0).Cells("TotalAmount").Value - grdCashReceiptsPayment.SelectedRows(0).Cells("Allocated").Value

                ' Assigning this WithEvents field hooks the new window's UpdateGrid. Replacing an
                ' earlier window unhooks that window's handler.
                objCashReceiptsAllocate = New frmCashReceiptsAllocate(sClient, sMatter, lInvoiceNo, Math.Abs(dTotal))
            End If
        End If
    End Sub
    Private Sub btnDeAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeAllocate.Click
        Dim lInvoiceNo As Long
        Dim sClient, sMatter As String

        If grdCashReceiptsPayment.SelectedRows IsNot Nothing AndAlso grdCashReceiptsPayment.SelectedRows.Count > 0 AndAlso grdCashReceiptsPayment.SelectedRows(0) IsNot Nothing Then
            ' Only an Allocated of exactly zero is refused. Any nonzero amount, of either sign,
            ' opens the deallocate window.
            If grdCashReceiptsPayment.SelectedRows(0).Cells("Allocated").Value = 0 Then
                MessageBox.Show("This item cannot be deallocated because it is not allocated!", "Cannot DeAllocate Item", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                sClient = grdCashReceiptsPayment.SelectedRows(0).Cells("ACCNO").Value
                sMatter = grdCashReceiptsPayment.SelectedRows(0).Cells("MATTERNO").Value
                lInvoiceNo = grdCashReceiptsPayment.SelectedRows(0).Cells("INVNO").Value

                objCashReceiptsDeAllocate = New frmCashReceiptsDeAllocate(sClient, sMatter, lInvoiceNo)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The box decides whether fully allocated rows also appear.
    ''' </summary>
    Private Sub chkShowUnAllocated_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowAllocated.CheckedChanged
        RefreshGrid()
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshGrid()
    End Sub
    Private Sub objCashReceiptsAllocate_UpdateGrid() Handles objCashReceiptsAllocate.UpdateGrid
        RefreshGrid()
    End Sub
    Private Sub objCashReceiptsDeAllocate_UpdateGrid() Handles objCashReceiptsDeAllocate.UpdateGrid
        RefreshGrid()
    End Sub

    '
    '   Data Control
    '
    Private Sub RefreshGrid()
        Dim saleRecipts As New SortableBindingList(Of clsSaleRecipt)
        Dim ldSaleRecipts As List(Of clsSaleRecipt) = DataAccess.dbGetUnallocatedSaleRecipts(dteNFromDate.DateValue, dteNToDate.DateValue, msClient, msMatter)

        For Each saleRecipt As clsSaleRecipt In ldSaleRecipts
            ' A row is kept if some of it is still unallocated, or when allocated rows are asked
            ' for.
            If Math.Abs(saleRecipt.TotalAmount) > Math.Abs(saleRecipt.Allocated) Or (chkShowAllocated.Checked) Then
                ' Credit notes are "I" rows with negative totals, while discounts ("D") and
                ' receipts ("R") need positive totals. A zero total passes no branch.
                If (cashType = CashTypes.enumCashTypes_CreditNotes And saleRecipt.Type = "I" And saleRecipt.TotalAmount < 0) Or
                        (cashType = CashTypes.enumCashTypes_Discounts And saleRecipt.Type = "D" And saleRecipt.TotalAmount > 0) Or
                        (cashType = CashTypes.enumCashTypes_CashReceipts And saleRecipt.Type = "R" And saleRecipt.TotalAmount > 0) Then
                    saleRecipts.Add(saleRecipt)
                End If
            End If
        Next
        ' A new list is bound on every refresh, so the grid never holds stale rows.
        Me.grdCashReceiptsPayment.DataSource = saleRecipts
        ' Clearing these WithEvents fields unhooks their UpdateGrid handlers. They are cleared
        ' only once their window is disposed, so an open window keeps refreshing this list.
        If objCashReceiptsAllocate IsNot Nothing AndAlso objCashReceiptsAllocate.IsDisposed Then
            objCashReceiptsAllocate = Nothing
        End If
        If objCashReceiptsDeAllocate IsNot Nothing AndAlso objCashReceiptsDeAllocate.IsDisposed Then
            objCashReceiptsDeAllocate = Nothing
        End If

        ' The sort picks the column by position, the fourth, so it follows the grid's column
        ' order, newest or largest first.
        grdCashReceiptsPayment.Sort(grdCashReceiptsPayment.Columns(3), System.ComponentModel.ListSortDirection.Descending)
        ' Focus returns here after each refresh, including those raised by a child window's
        ' UpdateGrid.
        Me.Focus()
    End Sub
End Class
