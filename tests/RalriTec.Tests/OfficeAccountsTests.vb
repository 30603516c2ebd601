Imports RalriTec
Imports Xunit

'Accounts > Office Accounts: disbursements, linked disbursements, direct billing, cash
'received, sale allocations, proforma billing and proforma cash received, through the program's
'classes and DataAccess against the database.
Public Class OfficeAccountsTests

    ''' <summary>
    ''' Set by the constructor from one random key, so each test instance has its own client,
    ''' matters and supplier.
    ''' </summary>
    Private ReadOnly sClient As String
    Private ReadOnly sMatter1 As String
    Private ReadOnly sMatter2 As String
    Private ReadOnly sSupplier As String

    ' Each test gets its own client, two matters and a supplier, so tests do not see each other's
    ' disbursements, bills or receipts.
    Public Sub New()
        ' Eight upper-case hex characters. The client and both matters use all eight, the supplier
        ' only the first four: key "1A2B3C4D" gives "O1A2B3C4D", "A1A2B3C4D", "B1A2B3C4D" and
        ' "S1A2B".
        Dim sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        sClient = "O" & sKey
        sMatter1 = "A" & sKey
        sMatter2 = "B" & sKey
        sSupplier = "S" & sKey.Substring(0, 4)
        Exec("INSERT INTO CLIENTS (AccountNo, Surname, Forename) VALUES (@p0, 'Byrne', 'Anne')", sClient)
        ' Both matters belong to sClient: @p0 appears in both rows, and @p1 and @p2 are the matter
        ' numbers.
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description) VALUES (@p0, @p1, 'Sale'), (@p0, @p2, 'Probate')", sClient, sMatter1, sMatter2)
        Exec("INSERT INTO SUPPLIERS (Code, Name, CorN) VALUES (@p0, 'Land Registry', 'C')", sSupplier)
    End Sub

#Region "Helpers"
    ' The matter's disbursements still to bill.
    Private Function Unbilled(ByVal sMatter As String) As Decimal
        ' Each Double amount is converted before adding, so the Decimal total compares with
        ' literals such as 140D. With no unbilled items the total is 0.
        Dim fTotal As Decimal
        For Each objItem As clsUnbilledItem In DataAccess.dbGetUnbilledDisbs(sClient, sMatter)
            fTotal += CDec(objItem.fAmount)
        Next
        Return fTotal
    End Function

    ' Balance of a nominal account over this test's transactions (debit positive).
    Private Function Nominal(ByVal sCode As String) As Decimal
        ' Counts only type "N" rows on the code whose TransID belongs to this client's
        ' disbursements, their write-offs or its DEBTORS entries. Other tests' postings to the
        ' same codes are left out, and COALESCE returns 0 when nothing matches.
        Return CDec(Scalar("SELECT COALESCE(SUM(t.Amount), 0) FROM TRANS t WHERE t.Type = 'N' AND t.NomCode = @p1 AND t.TransID IN " &
                           "(SELECT TransID FROM DISBURSEMENTS WHERE AccNo = @p0 UNION SELECT WriteOffTransID FROM DISBURSEMENTS WHERE AccNo = @p0 " &
                           "UNION SELECT TransID FROM DEBTORS WHERE AccNo = @p0)", sClient, sCode))
    End Function

    ''' <summary>
    ''' Uses a fixed date, bank code "760", VAT code "S" and type "O" unless another type is given.
    ''' The save is asserted, so callers get a posted disbursement with lTransNo set.
    ''' </summary>
    Private Function Disbursement(ByVal sMatter As String, ByVal fAmount As Double, Optional ByVal sType As String = "O") As clsDisbursement
        Dim objDisb As New clsDisbursement
        objDisb.dTransDate = New Date(2024, 4, 1)
        objDisb.sBankCode = "760"
        objDisb.sRefNo = "CHQ1"
        objDisb.sClient = sClient
        objDisb.sMatter = sMatter
        objDisb.fAmount = fAmount
        objDisb.sDisbType = sType
        objDisb.sVatCode = "S"
        objDisb.sDetail1 = "Search fee"
        Assert.True(objDisb.Save())
        Return objDisb
    End Function

    ''' <summary>
    ''' Builds a bill without saving it, so the rule tests can expect the save to fail.
    ''' </summary>
    Private Function Bill(ByVal sMatter As String, ByVal fFees As Double, ByVal lDisbNo As Long, ByVal fDisb As Double) As clsDirectBillingTransaction
        Dim objBill As New clsDirectBillingTransaction
        objBill.dTransDate = New Date(2024, 4, 10)
        objBill.sClient = sClient
        objBill.sMatter = sMatter
        objBill.sDetail1 = "Professional services"
        objBill.sAnalysisCode = "100"
        ' The fee line adds fFees times 0.23, rounded to two places: fees of 500 give 115 and a
        ' line total of 615.
        objBill.colDirectBillingItems.Add(New clsDirectBillingItem(True, objBill.dTransDate, "Fees", "F", fFees, fFees, "S", Math.Round(fFees * 0.23, 2), fFees + Math.Round(fFees * 0.23, 2)))
        If lDisbNo > 0 Then
            ' The outlay line has no VAT code and no added amount. lDisbNo ties it to the
            ' disbursement being billed.
            Dim objItem As New clsDirectBillingItem(True, objBill.dTransDate, "Outlay", "O", fDisb, fDisb, "", 0, fDisb)
            objItem.lDisbNo = lDisbNo
            objBill.colDirectBillingItems.Add(objItem)
        End If
        ' fAmount is fees plus outlay without the 0.23 part: 500 in fees and a 60 outlay give 560.
        objBill.fAmount = fFees + fDisb
        Return objBill
    End Function

    Private Function CashReceived(ByVal sMatter As String, ByVal fAmount As Double) As clsCashReceived
        Dim objCash As New clsCashReceived
        objCash.dTransDate = New Date(2024, 4, 20)
        objCash.sRefNo = "RCPT"
        objCash.sClient = sClient
        objCash.sMatter = sMatter
        objCash.fAmount = fAmount
        objCash.sDetail1 = "Payment"
        ' The save is asserted, so callers get a posted receipt with lTransNo set.
        Assert.True(objCash.Save())
        Return objCash
    End Function
#End Region

#Region "Jobs"
    'J5 Disbursements: one on a matter, one split across two matters, edited and loaded back; the
    'bank pays them and outlays control carries them until billed.
    <Fact>
    Public Sub PostsSplitsAndEditsDisbursements()
        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 100)

        Dim objSplit As New clsDisbursement
        objSplit.dTransDate = New Date(2024, 4, 2)
        objSplit.sBankCode = "760"
        objSplit.sDisbType = "O"
        objSplit.fAmount = 60
        objSplit.bSplit = True
        ' The three semicolon lists pair up by position: 40 goes to sClient's sMatter1 and 20 to
        ' its sMatter2, adding up to the 60.
        objSplit.sClientSplit = sClient & ";" & sClient
        objSplit.sMatterSplit = sMatter1 & ";" & sMatter2
        objSplit.sAmountSplit = "40;20"
        Assert.True(objSplit.Save())
        ' sMatter1 has 100 + 40 = 140 to bill, and sMatter2 has the 20.
        Assert.Equal(140D, Unbilled(sMatter1))
        Assert.Equal(20D, Unbilled(sMatter2))

        Dim objLoaded As New clsDisbursement(objDisb.lTransNo)
        Assert.Equal(sMatter1, objLoaded.sMatter)
        Assert.Equal("760", objLoaded.sBankCode)
        Assert.Equal(100.0, objLoaded.fAmount)
        ' Editing 100 to 110 raises sMatter1 to 110 + 40 = 150.
        objLoaded.fAmount = 110
        objLoaded.sDetail1 = "Search fee and copy"
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal("Search fee and copy", New clsDisbursement(objDisb.lTransNo).sDetail1)
        Assert.Equal(150D, Unbilled(sMatter1))
        ' Both disbursements count for the client: "730" carries 110 + 60 = 170 as a debit and
        ' "760" the same amount as a credit.
        Assert.Equal(170D, Nominal("730"))
        Assert.Equal(-170D, Nominal("760"))

        ' A memo disbursement is there to bill but pays nothing from the bank.
        Dim objMemo As New clsDisbursement
        ' No bank code is set on the memo disbursement.
        objMemo.bIsMemo = True
        objMemo.dTransDate = New Date(2024, 4, 3)
        objMemo.sClient = sClient
        objMemo.sMatter = sMatter2
        objMemo.fAmount = 15
        objMemo.sDisbType = "O"
        Assert.True(objMemo.Save())
        ' sMatter2 rises from 20 to 35 while "760" stays at -170.
        Assert.Equal(35D, Unbilled(sMatter2))
        Assert.Equal(-170D, Nominal("760"))
    End Sub

    'J5 Transfer, write off and cancel: each moves the disbursement out of what is left to bill.
    <Fact>
    Public Sub TransfersWritesOffAndCancelsDisbursements()
        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 100)
        Dim objTransfer As New clsDisbTransfer
        objTransfer.lTransNo = objDisb.lTransNo
        objTransfer.sFromClient = sClient
        objTransfer.sFromMatter = sMatter1
        objTransfer.sToClient = sClient
        objTransfer.sToMatter = sMatter2
        objTransfer.dteTransfer = New Date(2024, 4, 3)
        ' Transferring 30 of the 100 leaves 70 on sMatter1 and puts 30 on sMatter2.
        objTransfer.fAmount = 30
        objTransfer.sDetail1 = "Wrong matter"
        Assert.True(objTransfer.Save())
        Assert.Equal(70D, Unbilled(sMatter1))
        Assert.Equal(30D, Unbilled(sMatter2))

        Dim objWriteoff As New clsDisbWriteoff
        objWriteoff.lTransNo = objDisb.lTransNo
        objWriteoff.sWriteoffAcc = "410"
        objWriteoff.dWriteoff = New Date(2024, 4, 4)
        ' The write-off clears the 70 left on sMatter1 and posts it to "410". Nominal finds that
        ' posting through WriteOffTransID.
        Assert.True(objWriteoff.Save())
        Assert.Equal(0D, Unbilled(sMatter1))
        Assert.Equal(70D, Nominal("410"))

        Dim objOther As clsDisbursement = Disbursement(sMatter2, 50)
        Dim objCancel As New clsDisbCancel
        objCancel.lTransNo = objOther.lTransNo
        ' Cancelling the 50 leaves sMatter2 with only the transferred 30, and "760" back at -100
        ' from the first disbursement alone.
        Assert.True(objCancel.Save())
        Assert.Equal(30D, Unbilled(sMatter2))
        Assert.Equal(-100D, Nominal("760"))
    End Sub

    'J6 Linked disbursement: the supplier's invoice charged to a matter, paid at once from the bank.
    <Fact>
    Public Sub PostsLinkedDisbursement()
        Dim objDisb As New clsDisbursement
        objDisb.bIsLinkedDisb = True
        objDisb.bInvPaid = True
        objDisb.sBankCode = "760"
        objDisb.dTransDate = New Date(2024, 4, 5)
        objDisb.sRefNo = "LR-77"
        objDisb.fAmount = 200
        objDisb.sVatCode = "S"
        objDisb.sClient = sClient
        objDisb.sMatter = sMatter1
        objDisb.s3rdParty = sSupplier
        objDisb.sDisbType = "O"
        objDisb.sDetail1 = "Registration"
        Assert.True(objDisb.Save())

        ' The matter is charged the net 200.
        Assert.Equal(200D, Unbilled(sMatter1))
        ' Both the supplier's invoice and its payment are 246, which is 200 plus 46 (0.23 of 200).
        Assert.Equal(246D, CDec(Scalar("SELECT TotAmt FROM PURCHASES WHERE SuppCode = @p0 AND Type = 'I'", sSupplier)))
        Assert.Equal(246D, CDec(Scalar("SELECT Amount FROM PURCHASES WHERE SuppCode = @p0 AND Type = 'P'", sSupplier)))
        Dim objLoaded As New clsDisbursement(objDisb.lTransNo)
        Assert.Equal(sSupplier, objLoaded.s3rdParty)
        Assert.Equal("760", objLoaded.sBankCode)
        ' A paid invoice cannot be edited any more.
        Assert.False(DataAccess.dbValidateLinkedDisbursementEdit(objDisb.lTransNo))
    End Sub

    'J7 Direct billing: fees and part of a disbursement billed, loaded back, printed data in DEBTORS;
    'the rest of the disbursement stays to bill and the bill is edited.
    <Fact>
    Public Sub BillsEditsAndLoadsDirectBill()
        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 100)
        ' The bill covers 500 in fees and 60 of the 100 disbursement.
        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 500, objDisb.lTransNo, 60)
        Assert.True(objBill.Save())
        ' 40 of the disbursement is left to bill.
        Assert.Equal(40D, Unbilled(sMatter1))
        ' "700" carries 500 + 115 + 60 = 675 as a debit. "720" carries as a credit the 115, which
        ' comes only from the fees' 0.23 part.
        Assert.Equal(675D, Nominal("700"))
        Assert.Equal(-115D, Nominal("720"))

        Dim objLoaded As New clsDirectBillingTransaction(objBill.lTransNo)
        Assert.Equal(2, objLoaded.colDirectBillingItems.Count)
        ' Index 1 is the outlay line, which keeps its link to the disbursement.
        Assert.Equal(objDisb.lTransNo, objLoaded.colDirectBillingItems(1).lDisbNo)
        Assert.Equal(675.0, objLoaded.fTotalAmount)

        ' Billing the rest of the disbursement in the same bill.
        objLoaded.colDirectBillingItems(1).fAmtToBill = 100
        objLoaded.colDirectBillingItems(1).fTotal = 100
        objLoaded.fAmount = 600
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal(0D, Unbilled(sMatter1))
        ' The new total is 500 + 115 + 100 = 715.
        Assert.Equal(715D, CDec(Scalar("SELECT TotalAmount FROM DEBTORS WHERE Number = @p0", objBill.lTransNo)))
    End Sub

    'J8 Cash received: a receipt posted, loaded, edited, then part of it moved to another matter.
    <Fact>
    Public Sub ReceivesEditsAndTransfersCash()
        Dim objCash As clsCashReceived = CashReceived(sMatter1, 300)
        Dim objLoaded As New clsCashReceived(objCash.lTransNo)
        Assert.Equal(sMatter1, objLoaded.sMatter)
        Assert.Equal(300.0, objLoaded.fAmount)
        ' The receipt is edited from 300 to 320, which "770" then carries as a debit.
        objLoaded.fAmount = 320
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal(320D, Nominal("770"))

        Dim objTransfer As New clsCashReceivedTransfer
        objTransfer.lTransNo = objCash.lTransNo
        objTransfer.sFromClient = sClient
        objTransfer.sFromMatter = sMatter1
        objTransfer.sToClient = sClient
        objTransfer.sToMatter = sMatter2
        objTransfer.dteTransfer = New Date(2024, 4, 21)
        ' Moving 120 leaves 320 - 120 = 200 on the receipt and adds a 120 receipt on sMatter2.
        objTransfer.fAmount = 120
        Assert.True(objTransfer.Save())
        Assert.Equal(200D, CDec(Scalar("SELECT TotalAmount FROM DEBTORS WHERE Number = @p0", objCash.lTransNo)))
        Assert.Equal(120D, CDec(Scalar("SELECT SUM(TotalAmount) FROM DEBTORS WHERE AccNo = @p0 AND MatterNo = @p1 AND Type = 'R'", sClient, sMatter2)))
        ' A receipt that has been transferred cannot be edited.
        Assert.False(DataAccess.dbValidateCashReceivedEdit(objCash.lTransNo))
    End Sub

    'J9 Sale allocations: a receipt allocated to a bill and de-allocated again.
    <Fact>
    Public Sub AllocatesAndDeAllocatesReceipt()
        ' A fees-only bill of 400, or 492 with the 0.23 part, against a receipt of 300.
        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 400, 0, 0)
        Assert.True(objBill.Save())
        Dim objCash As clsCashReceived = CashReceived(sMatter1, 300)

        Dim colInvoices As List(Of clsSaleInvoice) = DataAccess.dbGetUnallocatedSaleInvoices(sClient, sMatter1)
        ' Only this test's bill is open on the matter.
        Assert.Single(colInvoices)
        ' The receipt allocates 250 in total. The bill number and its 250 are passed as text.
        Assert.True(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 250, objBill.lTransNo.ToString, "250"))
        ' Receipts are listed by date range and then picked out by number; the wide range takes in
        ' the helper's date.
        Dim objReceipt As clsSaleRecipt = DataAccess.dbGetUnallocatedSaleRecipts(New Date(1900, 1, 1), New Date(2050, 1, 1), sClient, sMatter1).Find(Function(r) r.InvoiceNo = objCash.lTransNo)
        Assert.Equal(250.0, objReceipt.Allocated)

        Dim colAllocated As List(Of clsSaleInvoice) = DataAccess.dbGetAallocatedSaleInvoices(sClient, sMatter1, objCash.lTransNo)
        ' The bill now offers the 250 for de-allocation.
        Assert.Equal(250.0, colAllocated(0).AmountToDeAllocate)
        ' De-allocating sets Allocated back to 0 on both the bill and the receipt.
        Assert.True(DataAccess.dbDoCashReceiptsDeAllocations(objCash.lTransNo, objBill.lTransNo.ToString))
        Assert.Equal(0D, CDec(Scalar("SELECT Allocated FROM DEBTORS WHERE Number = @p0", objBill.lTransNo)))
        Assert.Equal(0D, CDec(Scalar("SELECT Allocated FROM DEBTORS WHERE Number = @p0", objCash.lTransNo)))
    End Sub

    'J10 Proforma billing: a proforma bill saved and deleted; it bills nothing.
    <Fact>
    Public Sub AddsAndDeletesProformaBill()
        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 80)
        ' 300 in fees, 69 from the 0.23 part and the whole 80 disbursement make 449.
        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 300, objDisb.lTransNo, 80)
        objBill.bIsProforma = True
        Assert.True(objBill.Save())
        ' The proforma bill leaves the 80 still to bill.
        Assert.Equal(80D, Unbilled(sMatter1))
        Assert.Equal(449D, CDec(Scalar("SELECT TotalAmount FROM DEBTORS_PROFORMA WHERE Number = @p0", objBill.lTransNo)))

        ' The delete needs only the proforma flag and the number.
        Dim objDelete As New clsDirectBillingTransaction
        objDelete.bIsProforma = True
        objDelete.lTransNo = objBill.lTransNo
        Assert.True(objDelete.Delete())
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM DEBTORS_PROFORMA WHERE Number = @p0", objBill.lTransNo)))
    End Sub

    'J11 Proforma cash received: fees, VAT and outlays paid by the receipt.
    <Fact>
    Public Sub ReceivesProformaCash()
        Dim objCash As New clsCashReceived
        objCash.bIsProforma = True
        objCash.dTransDate = New Date(2024, 4, 25)
        objCash.sClient = sClient
        objCash.sMatter = sMatter2
        ' 123 is 100 in fees plus 23 VAT. The fee part is stored as FeeAmount.
        objCash.fAmount = 123
        objCash.fFeesAmount = 100
        objCash.fVatAmount = 23
        Assert.True(objCash.Save())
        Assert.Equal(100.0, CDbl(Scalar("SELECT FeeAmount FROM DEBTORS_PROFORMA WHERE AccNo = @p0 AND Type = 'R'", sClient)))
    End Sub
#End Region

#Region "Rules"
    'Split sums: a split disbursement, a fee analysis split and a proforma receipt must add up.
    <Fact>
    Public Sub RefusesSplitsThatDoNotAddUp()
        Dim objSplit As New clsDisbursement
        objSplit.dTransDate = New Date(2024, 4, 2)
        objSplit.sBankCode = "760"
        objSplit.sDisbType = "O"
        objSplit.fAmount = 60
        objSplit.bSplit = True
        objSplit.sClientSplit = sClient & ";" & sClient
        objSplit.sMatterSplit = sMatter1 & ";" & sMatter2
        ' 40 + 25 = 65, which does not match the 60.
        objSplit.sAmountSplit = "40;25"
        Assert.False(objSplit.Save())

        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 500, 0, 0)
        objBill.bAnalysisIsSplit = True
        ' 300 + 100 = 400, against 500 in fees.
        objBill.sAnalysisCodeSplit = "100;400"
        objBill.sAnalysisAmountSplit = "300;100"
        Assert.False(objBill.Save())

        Dim objCash As New clsCashReceived
        objCash.bIsProforma = True
        objCash.dTransDate = New Date(2024, 4, 25)
        objCash.sClient = sClient
        objCash.sMatter = sMatter2
        objCash.fAmount = 123
        objCash.fFeesAmount = 100
        ' 100 + 20 = 120, against 123.
        objCash.fVatAmount = 20
        Assert.False(objCash.Save())
    End Sub

    'Allocation limits: a receipt cannot be allocated beyond what it has left, a bill beyond what it
    'owes, nor a disbursement billed beyond what is left of it; a transfer cannot move more than is
    'there.
    <Fact>
    Public Sub RefusesAmountsOverTheLimits()
        ' The bill owes 100 + 23 = 123, and the receipt is 300.
        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 100, 0, 0)
        Assert.True(objBill.Save())
        Dim objCash As clsCashReceived = CashReceived(sMatter1, 300)
        ' 200 is more than the bill owes and 350 more than the receipt. The third call gives 100
        ' as the total but 90 for the bill. Of the four calls, only the exact 123 is accepted.
        Assert.False(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 200, objBill.lTransNo.ToString, "200"))
        Assert.False(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 350, objBill.lTransNo.ToString, "350"))
        Assert.False(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 100, objBill.lTransNo.ToString, "90"))
        Assert.True(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 123, objBill.lTransNo.ToString, "123"))

        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 50)
        ' 60 is more than the 50 disbursement. The second bill names the disbursement on sMatter2,
        ' though it was posted to sMatter1.
        Assert.False(Bill(sMatter1, 100, objDisb.lTransNo, 60).Save())
        Assert.False(Bill(sMatter2, 100, objDisb.lTransNo, 50).Save())

        Dim objTransfer As New clsCashReceivedTransfer
        objTransfer.lTransNo = objCash.lTransNo
        objTransfer.sFromClient = sClient
        objTransfer.sFromMatter = sMatter1
        objTransfer.sToClient = sClient
        objTransfer.sToMatter = sMatter2
        objTransfer.dteTransfer = New Date(2024, 4, 21)
        ' The receipt has 300 - 123 = 177 left unallocated, less than the 200 asked for.
        objTransfer.fAmount = 200
        Assert.False(objTransfer.Save())
    End Sub

    'Cancel and edit refusals: a billed disbursement cannot be edited, cancelled, transferred or
    'written off; an allocated receipt or bill cannot be edited; empty amounts and unknown matters
    'are refused.
    <Fact>
    Public Sub RefusesChangesToBilledOrAllocatedItems()
        Dim objDisb As clsDisbursement = Disbursement(sMatter1, 100)
        ' The whole 100 is billed, so nothing is left of the disbursement.
        Dim objBill As clsDirectBillingTransaction = Bill(sMatter1, 200, objDisb.lTransNo, 100)
        Assert.True(objBill.Save())
        Assert.False(DataAccess.dbValidateDisbursementEdit(objDisb.lTransNo))
        Dim objCancel As New clsDisbCancel
        objCancel.lTransNo = objDisb.lTransNo
        Assert.False(objCancel.Save())
        Dim objWriteoff As New clsDisbWriteoff
        objWriteoff.lTransNo = objDisb.lTransNo
        objWriteoff.sWriteoffAcc = "410"
        objWriteoff.dWriteoff = New Date(2024, 4, 4)
        Assert.False(objWriteoff.Save())
        Dim objLoaded As New clsDisbursement(objDisb.lTransNo)
        objLoaded.fAmount = 90
        Assert.False(objLoaded.SaveEdit())

        Dim objCash As clsCashReceived = CashReceived(sMatter1, 100)
        ' The 100 receipt is allocated in full to the bill, which owes 200 + 46 + 100 = 346.
        Assert.True(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 100, objBill.lTransNo.ToString, "100"))
        Assert.False(DataAccess.dbValidateCashReceivedEdit(objCash.lTransNo))
        Dim objCashLoaded As New clsCashReceived(objCash.lTransNo)
        objCashLoaded.fAmount = 90
        Assert.False(objCashLoaded.SaveEdit())
        Dim objBillLoaded As New clsDirectBillingTransaction(objBill.lTransNo)
        Assert.False(objBillLoaded.SaveEdit())

        Dim objEmpty As New clsDisbursement
        objEmpty.dTransDate = New Date(2024, 4, 1)
        objEmpty.sBankCode = "760"
        objEmpty.sClient = sClient
        objEmpty.sMatter = sMatter1
        objEmpty.sDisbType = "O"
        ' No amount is set, so fAmount keeps its default.
        Assert.False(objEmpty.Save())
        Dim objNoClient As New clsCashReceived
        objNoClient.dTransDate = New Date(2024, 4, 1)
        ' "NOSUCH" is not in CLIENTS, while sMatter1 belongs to sClient.
        objNoClient.sClient = "NOSUCH"
        objNoClient.sMatter = sMatter1
        objNoClient.fAmount = 10
        Assert.False(objNoClient.Save())
    End Sub
#End Region

End Class
