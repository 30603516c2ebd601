''' <summary>
''' Allocates a cash receipt, credit note or discount (lInvoiceNo, with fAmount still to allocate)
''' to the matter's unallocated sales invoices. The constructor shows the form.
''' </summary>
Public Class frmCashReceiptsAllocate

    Public Event UpdateGrid()

    Private msClient As String
    Private msMatter As String
    Private mlReceiptNo As Long
    ''' <summary>
    ''' This list is the grid's data source, so amounts typed into the grid go straight into these
    ''' invoice objects.
    ''' </summary>
    Private mcolInvoices As SortableBindingList(Of clsSaleInvoice)

    Public Sub New(ByVal sClient As String, ByVal sMatter As String, ByVal lInvoiceNo As Long, ByVal fAmount As Double)
        InitializeComponent()
        msClient = sClient
        msMatter = sMatter
        mlReceiptNo = lInvoiceNo
        Me.Show()
        txtClientMatter.Text = sClient & "/" & sMatter
        txtReceiptNo.Text = lInvoiceNo
        curAmount.Value = fAmount
        LoadInvoices()
    End Sub

    Private Sub LoadInvoices()
        ' A Nothing result leaves an empty list, so the grid shows no rows and the allocated total
        ' is 0.
        Dim colInvoices As List(Of clsSaleInvoice) = DataAccess.dbGetUnallocatedSaleInvoices(msClient, msMatter)
        mcolInvoices = New SortableBindingList(Of clsSaleInvoice)
        If colInvoices IsNot Nothing Then
            For Each objInvoice As clsSaleInvoice In colInvoices
                mcolInvoices.Add(objInvoice)
            Next
        End If
        grdInvoices.DataSource = mcolInvoices
        CalculateAllocated()
    End Sub

    ''' <summary>
    ''' Sums AmountToAllocate over every invoice and rounds the total to two places; OK and the
    ''' double-click fill both depend on it being current.
    ''' </summary>
    Private Sub CalculateAllocated()
        Dim fTotal As Double
        For Each objInvoice As clsSaleInvoice In mcolInvoices
            fTotal += objInvoice.AmountToAllocate
        Next
        curAllocated.Value = Math.Round(fTotal, 2)
    End Sub

    ''' <summary>
    ''' Recalculated after each cell edit so the allocated total keeps up with the grid.
    ''' </summary>
    Private Sub grdInvoices_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdInvoices.CellEndEdit
        CalculateAllocated()
    End Sub

    Private Sub grdInvoices_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdInvoices.DataError
        clsMessage.ShowWarning("Invalid value", "Please enter a number")
        ' Cancelling keeps the non-numeric entry in the cell for correction instead of throwing it
        ' away.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Double-clicking an invoice allocates to it as much as it and the receipt allow.
    ''' </summary>
    Private Sub grdInvoices_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdInvoices.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim objInvoice As clsSaleInvoice = mcolInvoices(e.RowIndex)
        ' fLeft is the receipt amount less what is allocated to the other invoices. For a receipt
        ' of 500 with 350 allocated, 100 of it on this invoice, fLeft is 500 - 350 + 100 = 250.
        Dim fLeft As Double = curAmount.Value - curAllocated.Value + objInvoice.AmountToAllocate
        ' The fill is the smaller of fLeft and the invoice's unallocated balance, and never below
        ' 0: with fLeft 250 and an invoice of 400 with 200 allocated, it sets 200.
        objInvoice.AmountToAllocate = Math.Round(Math.Max(0, Math.Min(fLeft, objInvoice.TotalAmount - objInvoice.Allocated)), 2)
        ' The change was made on the object and not through the grid, so ResetItem is needed to
        ' redraw that row.
        mcolInvoices.ResetItem(e.RowIndex)
        CalculateAllocated()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sInvNoSplit As String = ""
        Dim sAmountSplit As String = ""

        ' EndEdit commits a cell still being edited, so its value is counted in the checks and the
        ' total.
        grdInvoices.EndEdit()
        CalculateAllocated()

        For Each objInvoice As clsSaleInvoice In mcolInvoices
            If objInvoice.AmountToAllocate < 0 Then
                clsMessage.ShowWarning("Invalid allocation", "An allocation cannot be negative")
                Exit Sub
            End If
            ' Half a cent of tolerance keeps Double rounding from refusing an invoice allocated in
            ' full.
            If objInvoice.AmountToAllocate > Math.Round(objInvoice.TotalAmount - objInvoice.Allocated, 2) + 0.005 Then
                clsMessage.ShowWarning("Invalid allocation", "Invoice " & objInvoice.Number & " has only " & Format(objInvoice.TotalAmount - objInvoice.Allocated, "######0.00") & " unallocated")
                Exit Sub
            End If
            If objInvoice.AmountToAllocate > 0 Then
                ' The numbers and amounts are joined with ";" in the same order, so the nth entry
                ' of each belongs together: "101;105" with "200;50". Invoices with 0 are left out.
                sInvNoSplit += IIf(sInvNoSplit <> "", ";", "") & objInvoice.Number
                sAmountSplit += IIf(sAmountSplit <> "", ";", "") & Math.Round(objInvoice.AmountToAllocate, 2)
            End If
        Next
        ' At least one invoice must receive an amount.
        If curAllocated.Value = 0 Then
            clsMessage.ShowWarning("Invalid allocation", "Enter the amount to allocate against one or more invoices")
            Exit Sub
        End If
        ' The total may exceed the receipt amount by less than half a cent, which allows for
        ' Double rounding.
        If curAllocated.Value > curAmount.Value + 0.005 Then
            clsMessage.ShowWarning("Invalid allocation", "The amounts allocated (" & Format(curAllocated.Value, "######0.00") & ") cannot exceed the amount to allocate (" & Format(curAmount.Value, "######0.00") & ")")
            Exit Sub
        End If

        If DataAccess.dbDoCashReceiptsAllocations(mlReceiptNo, curAllocated.Value, sInvNoSplit, sAmountSplit) Then
            clsMessage.ShowInfo("Action successful", "The allocation was saved")
            ' The form closes before UpdateGrid is raised.
            Me.Close()
            RaiseEvent UpdateGrid()
        Else
            clsMessage.ShowWarning("Action failed", "The allocation was not saved")
        End If
    End Sub

End Class
