''' <summary>
''' Removes the allocations of a cash receipt, credit note or discount (lInvoiceNo) from the
''' selected sales invoices. The constructor shows the form.
''' </summary>
Public Class frmCashReceiptsDeAllocate

    Public Event UpdateGrid()

    Private msClient As String
    Private msMatter As String
    Private mlReceiptNo As Long
    ''' <summary>
    ''' Bound to the grid, so each selected row's DataBoundItem is one of these invoices.
    ''' </summary>
    Private mcolInvoices As SortableBindingList(Of clsSaleInvoice)

    Public Sub New(ByVal sClient As String, ByVal sMatter As String, ByVal lInvoiceNo As Long)
        InitializeComponent()
        msClient = sClient
        msMatter = sMatter
        mlReceiptNo = lInvoiceNo
        Me.Show()
        txtClientMatter.Text = sClient & "/" & sMatter
        txtReceiptNo.Text = lInvoiceNo
        LoadInvoices()
    End Sub

    Private Sub LoadInvoices()
        ' Loads only the matter's invoices that carry allocations from this receipt.
        Dim colInvoices As List(Of clsSaleInvoice) = DataAccess.dbGetAallocatedSaleInvoices(msClient, msMatter, mlReceiptNo)
        mcolInvoices = New SortableBindingList(Of clsSaleInvoice)
        If colInvoices IsNot Nothing Then
            For Each objInvoice As clsSaleInvoice In colInvoices
                mcolInvoices.Add(objInvoice)
            Next
        End If
        grdInvoices.DataSource = mcolInvoices
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sInvNoSplit As String = ""

        ' Only the rows the user has selected are de-allocated, and their numbers are joined with
        ' ";".
        For Each row As DataGridViewRow In grdInvoices.SelectedRows
            sInvNoSplit += IIf(sInvNoSplit <> "", ";", "") & CType(row.DataBoundItem, clsSaleInvoice).Number
        Next
        ' An empty string here means no row was selected.
        If sInvNoSplit = "" Then
            clsMessage.ShowWarning("Invalid de-allocation", "Select the invoices to de-allocate")
            Exit Sub
        End If
        ' The question lists the chosen invoice numbers, and declining leaves everything
        ' unchanged.
        If Not clsMessage.ShowQuestion("Confirm action", "Are you sure you wish to remove the allocations of item " & mlReceiptNo & " from invoice(s) " & sInvNoSplit & "?") Then Exit Sub

        ' One call removes the allocations for the whole list of invoices.
        If DataAccess.dbDoCashReceiptsDeAllocations(mlReceiptNo, sInvNoSplit) Then
            clsMessage.ShowInfo("Action successful", "The allocations were removed")
            Me.Close()
            RaiseEvent UpdateGrid()
        Else
            clsMessage.ShowWarning("Action failed", "The allocations were not removed")
        End If
    End Sub

End Class
