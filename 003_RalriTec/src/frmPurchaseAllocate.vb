''' <summary>
''' Allocates what is left of a supplier payment to the supplier's unpaid invoices. The
''' constructor shows the form.
''' </summary>
Public Class frmPurchaseAllocate

    Public Event UpdateGrid()

    ''' <summary>
    ''' mlNumber is the payment that the allocations are made against. mfAmount is what is left of
    ''' that payment, rounded to 2 places, so 100.004 becomes 100.
    ''' </summary>
    Private mlNumber As Long
    Private mfAmount As Double

    Public Sub New(ByVal lNumber As Long, ByVal sAccount As String, ByVal fAmount As Double)
        InitializeComponent()
        mlNumber = lNumber
        mfAmount = Math.Round(fAmount, 2)
        Me.Show()
        lblPayment.Text = "Payment " & lNumber & " to " & sAccount
        lblAvailable.Text = "Available to allocate " & Format(mfAmount, "0.00")
        ShowInvoices(grdInvoices, sAccount)
    End Sub

#Region "Invoice grid (also used by frmPurchasePaymentAdd)"
    ''' <summary>
    ''' Grid columns are transaction number, reference, first detail line, outstanding amount and an
    ''' empty Allocate column. For example, an invoice total of 250.00 with 100.00 already allocated
    ''' shows "150.00". The grid is always cleared first, so an empty supplier code or a Nothing
    ''' list leaves it empty.
    ''' </summary>
    Friend Shared Sub ShowInvoices(ByVal grd As DataGridView, ByVal sSuppCode As String)
        grd.Rows.Clear()
        If sSuppCode = "" Then Exit Sub
        Dim colInvoices As List(Of clsPurchaseInvoice) = DataAccess.dbGetUnallocatedPurchaseInvoices(sSuppCode)
        If colInvoices Is Nothing Then Exit Sub
        For Each objInvoice As clsPurchaseInvoice In colInvoices
            grd.Rows.Add(objInvoice.lTransNo, objInvoice.sRefNo, objInvoice.sDetail1, _
                         Format(objInvoice.fTotalAmount - objInvoice.fAllocate, "0.00"), "")
        Next
    End Sub

    ''' <summary>
    ''' Builds the invoice number and amount lists from the Allocate column. Shows the warning and
    ''' returns False when a line is more than its invoice owes or the lines are more than
    ''' fAvailable.
    ''' </summary>
    Friend Shared Function ReadAllocations(ByVal grd As DataGridView, ByVal fAvailable As Double, ByRef sInvNoSplit As String, ByRef sAmountSplit As String) As Boolean
        Dim fTotal As Double = 0
        sInvNoSplit = ""
        sAmountSplit = ""
        For Each oRow As DataGridViewRow In grd.Rows
            ' Val reads only the leading number, so blank or non-numeric text gives 0 and the row
            ' is skipped.
            Dim fAllocate As Double = Val(CStr(IIf(oRow.Cells(4).Value Is Nothing, "", oRow.Cells(4).Value)))
            If fAllocate = 0 Then Continue For
            ' Rounding to pennies lets tiny excesses through. With 150.00 outstanding, 150.004
            ' passes but 150.01 is refused. A negative amount is always refused.
            If fAllocate < 0 OrElse Math.Round(fAllocate - Val(oRow.Cells(3).Value), 2) > 0 Then
                clsMessage.ShowWarning("Invalid allocation", "Invoice " & oRow.Cells(0).Value & " has only " & oRow.Cells(3).Value & " outstanding")
                Return False
            End If
            fTotal += fAllocate
            ' The two lists stay in step, one entry per allocated row. For example, rows 101 and
            ' 103 with 50 and 25.5 give "101;103" and "50;25.5". Amounts use the invariant
            ' culture, so the decimal point is always "." whatever the locale; Val, which parses
            ' the list later, expects that too.
            sInvNoSplit += IIf(sInvNoSplit <> "", ";", "") & oRow.Cells(0).Value
            sAmountSplit += IIf(sAmountSplit <> "", ";", "") & fAllocate.ToString(Globalization.CultureInfo.InvariantCulture)
        Next
        ' The total may exceed fAvailable by less than half a penny, and then still passes.
        If Math.Round(fTotal - fAvailable, 2) > 0 Then
            clsMessage.ShowWarning("Invalid allocation", "The allocations (" & Format(fTotal, "0.00") & ") are more than the payment (" & Format(fAvailable, "0.00") & ")")
            Return False
        End If
        Return True
    End Function
#End Region

    ''' <summary>
    ''' This only refreshes the running total shown. Checking against the outstanding amounts and
    ''' the payment waits for OK.
    ''' </summary>
    Private Sub grdInvoices_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdInvoices.CellEndEdit
        Dim fTotal As Double = 0
        For Each oRow As DataGridViewRow In grdInvoices.Rows
            fTotal += Val(CStr(IIf(oRow.Cells(4).Value Is Nothing, "", oRow.Cells(4).Value)))
        Next
        lblAllocated.Text = "Allocated " & Format(fTotal, "0.00")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sInvNoSplit As String = ""
        Dim sAmountSplit As String = ""
        ' EndEdit commits a cell that is still being typed in, so its value is read by
        ' ReadAllocations.
        grdInvoices.EndEdit()
        If Not ReadAllocations(grdInvoices, mfAmount, sInvNoSplit, sAmountSplit) Then Exit Sub
        If sInvNoSplit = "" Then
            clsMessage.ShowWarning("Required field", "Please enter the amount to allocate against an invoice")
            Exit Sub
        End If
        ' The total sent is summed again from the amount list, so it matches exactly the amounts
        ' passed in sAmountSplit.
        Dim fTotal As Double = 0
        For Each sAmount As String In sAmountSplit.Split(";"c)
            fTotal += Val(sAmount)
        Next
        If DataAccess.dbDoPurchaseAllocations(mlNumber, fTotal, sInvNoSplit, sAmountSplit) Then
            clsMessage.ShowInfo("Action successful", "The payment was allocated")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "The payment was not allocated successfully")
        End If
    End Sub

End Class
