Imports PribetiaAddin
Imports RalriTec
Imports Xunit

'Accounts > Purchase Ledger, Non Creditors and Time Recording: suppliers and non
'creditors, purchase invoices, supplier payments and their allocation, recurring invoices and
'payments, time recording, through the program's classes and DataAccess against the database.
Public Class PurchasesTests

    Private ReadOnly sSupplier As String
    Private ReadOnly sClient As String
    Private ReadOnly sMatter As String

    ' Each test gets its own supplier and client matter.
    Public Sub New()
        ' xUnit builds a new instance of the class for each test, so this constructor runs once
        ' per test. It takes the first 8 hex characters of a new GUID, upper-cased. For example,
        ' key 1A2B3C4D gives supplier P1A2B, client T1A2B3C4D and matter M1A2B3C4D.
        Dim sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        sSupplier = "P" & sKey.Substring(0, 4)
        sClient = "T" & sKey
        sMatter = "M" & sKey
        ' The supplier is inserted straight into SUPPLIERS, so tests that post invoices never go
        ' through clsSupplier.Save.
        Exec("INSERT INTO SUPPLIERS (Code, Name, CorN, VatCode, AnalysisCode) VALUES (@p0, 'Stationers Ltd', 'C', 'S', '400')", sSupplier)
        Exec("INSERT INTO CLIENTS (AccountNo, Surname, Forename) VALUES (@p0, 'Walsh', 'Mary')", sClient)
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description) VALUES (@p0, @p1, 'Sale')", sClient, sMatter)
    End Sub

#Region "Helpers"
    ''' <summary>
    ''' Saves an invoice with one analysis code and one VAT code, and a total of net plus VAT. For
    ''' example, Invoice(100, 23) gives a total of 123. The assert makes a failed save stop the
    ''' calling test at this point.
    ''' </summary>
    Private Function Invoice(ByVal fNet As Double, ByVal fVat As Double) As clsPurchaseInvoice
        Dim objInvoice As New clsPurchaseInvoice
        objInvoice.dTransDate = Date.Today
        objInvoice.sRefNo = "INV"
        objInvoice.s3rdParty = sSupplier
        objInvoice.sDetail1 = "Paper"
        objInvoice.fAmount = fNet
        objInvoice.fVatAmount = fVat
        objInvoice.fTotalAmount = fNet + fVat
        objInvoice.sAnalysisCode = "400"
        objInvoice.sVatCode = "S"
        Assert.True(objInvoice.Save())
        Return objInvoice
    End Function

    ''' <summary>
    ''' Builds the payment without saving it, so each test can check Save itself. The two split
    ''' strings pair invoice numbers with amounts. Nothing in both means no allocation at save.
    ''' </summary>
    Private Function Payment(ByVal fAmount As Double, ByVal sInvNoSplit As String, ByVal sAmountSplit As String) As clsPurchasePayment
        Dim objPayment As New clsPurchasePayment
        objPayment.dTransDate = Date.Today
        objPayment.sRefNo = "CHQ"
        objPayment.sBankCode = "760"
        objPayment.s3rdParty = sSupplier
        objPayment.sDetail1 = "Payment"
        objPayment.fAmount = fAmount
        objPayment.sAllocInvNoSplit = sInvNoSplit
        objPayment.sAllocAmountSplit = sAmountSplit
        Return objPayment
    End Function

    ' Balance of a nominal account over this supplier's purchases (debit positive).
    Private Function Nominal(ByVal sCode As String) As Decimal
        ' Sums the 'N' rows of TRANS for one nominal code, taken only from transactions in this
        ' supplier's PURCHASES rows. COALESCE makes a code with no postings read 0. The arguments
        ' map in order: sSupplier to @p0, sCode to @p1.
        Return CDec(Scalar("SELECT COALESCE(SUM(Amount), 0) FROM TRANS WHERE Type = 'N' AND NomCode = @p1 AND TransID IN " &
                           "(SELECT TransID FROM PURCHASES WHERE SuppCode = @p0)", sSupplier, sCode))
    End Function

    Private Function Outstanding(ByVal lInvoiceNo As Long) As Decimal
        ' What the invoice still owes. For example, 50 total less 30 allocated gives 20.
        Return CDec(Scalar("SELECT TotAmt - Allocate FROM PURCHASES WHERE Number = @p0", lInvoiceNo))
    End Function
#End Region

    <Fact>
    Public Sub CreditorAndNonCreditorAreAddedEditedAndDeleted()
        ' Uses "Q" plus the supplier key's four characters, so the code is unique to this test and
        ' never clashes with the constructor's supplier.
        Dim sCode As String = "Q" & sSupplier.Substring(1)
        Dim objSupplier As New clsSupplier
        objSupplier.Code = sCode
        objSupplier.Name = "Courier Co"
        objSupplier.Address1 = "1 Main St"
        objSupplier.Address3 = "Cork"
        objSupplier.CorN = "N"
        Assert.True(objSupplier.Save())

        Dim objLoaded As New clsSupplier(sCode)
        Assert.Equal("N", objLoaded.CorN)
        ' The expected text shows the unset Address2 leaves no empty ", " gap between the lines.
        Assert.Equal("1 Main St, Cork", objLoaded.LongAddress())
        objLoaded.Phone = "021 123"
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal("021 123", New clsSupplier(sCode).Phone)

        ' The list of non creditors holds it, the list of creditors does not.
        Dim objList As New dsSuppliers2TableAdapters.spGetSuppliersTableAdapter
        ' GetData filters on CorN: this "N" supplier appears under "N" but not under "C".
        Assert.Contains(objList.GetData("N"), Function(r) r.Code = sCode)
        Assert.DoesNotContain(objList.GetData("C"), Function(r) r.Code = sCode)

        Assert.True(objLoaded.Delete())
        ' Once deleted, the code counts as unique again, so True here confirms the row is gone.
        Assert.True(DataAccess.dbCheckSupplierCodeUnique(sCode))
    End Sub

    <Fact>
    Public Sub DuplicateSupplierCodeIsRefusedAndUsedSupplierIsKept()
        ' False means the code already exists.
        Assert.False(DataAccess.dbCheckSupplierCodeUnique(sSupplier))
        Dim objSupplier As New clsSupplier
        objSupplier.Code = sSupplier
        objSupplier.Name = "Other"
        Assert.False(objSupplier.Save())
        ' Posting an invoice makes the supplier used, so Delete is refused. The unchanged name
        ' also shows the refused Save above left the row alone.
        Invoice(10, 0)
        Assert.False(New clsSupplier(sSupplier).Delete())
        Assert.Equal("Stationers Ltd", New clsSupplier(sSupplier).Name)
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceIsPostedEditedAndLoaded()
        Dim objInvoice As clsPurchaseInvoice = Invoice(100, 23)
        ' Debit positive: the net 100 goes to 400 and the VAT 23 to 720, and 710 takes the total
        ' -123, so the three sum to zero.
        Assert.Equal(100D, Nominal("400"))
        Assert.Equal(23D, Nominal("720"))
        Assert.Equal(-123D, Nominal("710"))

        Dim objLoaded As New clsPurchaseInvoice(objInvoice.lTransNo)
        Assert.Equal(sSupplier, objLoaded.s3rdParty)
        Assert.Equal(123.0, objLoaded.fTotalAmount)
        Assert.True(objLoaded.CanEdit())
        objLoaded.fAmount = 200
        objLoaded.fVatAmount = 46
        objLoaded.fTotalAmount = 246
        objLoaded.sRefNo = "INV2"
        ' SaveEdit replaces the postings rather than adding to them: 710 reads -246, not -369.
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal("INV2", New clsPurchaseInvoice(objInvoice.lTransNo).sRefNo)
        Assert.Equal(-246D, Nominal("710"))
    End Sub

    <Fact>
    Public Sub InvoiceWithVatAndAnalysisSplitIsPosted()
        Dim objInvoice As New clsPurchaseInvoice
        objInvoice.dTransDate = Date.Today
        objInvoice.s3rdParty = sSupplier
        objInvoice.fAmount = 300
        objInvoice.fVatAmount = 36.5
        objInvoice.fTotalAmount = 336.5
        ' The split strings are semicolon-separated and pair codes with amounts by position: 400
        ' gets 250 and 410 gets 50, adding up to the net 300. The VAT split amounts, 158.7 and
        ' 141.3, also add up to 300, the checksum the split window is given below.
        objInvoice.bAnalysisIsSplit = True
        objInvoice.sAnalysisCodeSplit = "400;410"
        objInvoice.sAnalysisAmountSplit = "250;50"
        objInvoice.bVatIsSplit = True
        objInvoice.sVatCodeSplit = "S;Z"
        objInvoice.sVatAmountSplit = "158.7;141.3"
        Assert.True(objInvoice.Save())
        Assert.Equal(250D, Nominal("400"))
        Assert.Equal(50D, Nominal("410"))
        ' The creditor side takes the whole total, 300 + 36.5.
        Assert.Equal(-336.5D, Nominal("710"))

        Dim objLoaded As New clsPurchaseInvoice(objInvoice.lTransNo)
        Assert.True(objLoaded.bAnalysisIsSplit)
        Assert.Equal("400;410", objLoaded.sAnalysisCodeSplit)

        ' The VAT split window refuses a split that no longer adds up once a row is deleted.
        Using objMessages As New Messages, frm As New frmVatSplit(300, "S;Z", "158.7;141.3")
            Dim bAccepted As Boolean
            AddHandler frm.UpdateControl, Sub() bAccepted = True
            ' Deleting row 1, the Z row of 141.3, leaves 158.7, which no longer matches 300.
            ' Accept then refuses and UpdateControl is never raised.
            CType(CType(frm.Controls.Find("grdSplitVat", True)(0), DataGridView).Rows(1).DataBoundItem, DataRowView).Delete()
            CType(frm.Controls.Find("btnAccept", True)(0), Button).PerformClick()
            Assert.False(bAccepted)
            Assert.Contains("Total of vat split does not match with checksum total.", objMessages.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub PaymentIsAllocatedToInvoices()
        Dim objInvoice1 As clsPurchaseInvoice = Invoice(100, 0)
        Dim objInvoice2 As clsPurchaseInvoice = Invoice(50, 0)
        ' Both new invoices start fully unallocated.
        Assert.Equal(2, DataAccess.dbGetUnallocatedPurchaseInvoices(sSupplier).Count)

        ' Of the 130 paid, 100 clears invoice 1 and 30 stays unallocated.
        Dim objPayment As clsPurchasePayment = Payment(130, objInvoice1.lTransNo.ToString, "100")
        Assert.True(objPayment.Save())
        Assert.Equal(0D, Outstanding(objInvoice1.lTransNo))
        Assert.Single(DataAccess.dbGetUnallocatedPurchaseInvoices(sSupplier))
        ' 760 is credited the full 130. 710 nets to -20: the invoices post -150 and the payment
        ' +130.
        Assert.Equal(-130D, Nominal("760"))
        Assert.Equal(-20D, Nominal("710"))
        ' An allocated invoice or payment is no longer edited.
        Assert.False(New clsPurchaseInvoice(objInvoice1.lTransNo).CanEdit())
        Assert.False(New clsPurchasePayment(objPayment.lTransNo).CanEdit())

        ' The rest of the payment (30) is allocated later.
        Assert.True(DataAccess.dbDoPurchaseAllocations(objPayment.lTransNo, 30, objInvoice2.lTransNo.ToString, "30"))
        ' Invoice 2 owes 50 - 30 = 20.
        Assert.Equal(20D, Outstanding(objInvoice2.lTransNo))
    End Sub

    <Fact>
    Public Sub AllocationBeyondThePaymentOrTheInvoiceIsRefused()
        Dim objInvoice As clsPurchaseInvoice = Invoice(40, 0)
        ' More than the invoice owes: the whole payment is refused.
        Assert.False(Payment(100, objInvoice.lTransNo.ToString, "60").Save())
        ' No 'P' row exists, so the refused payment left nothing half written.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM PURCHASES WHERE SuppCode = @p0 AND Type = 'P'", sSupplier)))

        ' With no allocation strings, all 25 stays unallocated.
        Dim objPayment As clsPurchasePayment = Payment(25, Nothing, Nothing)
        Assert.True(objPayment.Save())
        ' More than is left of the payment.
        Assert.False(DataAccess.dbDoPurchaseAllocations(objPayment.lTransNo, 30, objInvoice.lTransNo.ToString, "30"))
        ' Allocating 30 from a payment of 25 is refused, so the invoice still owes all 40.
        Assert.Equal(40D, Outstanding(objInvoice.lTransNo))

        ' An unallocated payment can still be edited.
        Dim objLoaded As New clsPurchasePayment(objPayment.lTransNo)
        Assert.True(objLoaded.CanEdit())
        objLoaded.fAmount = 35
        Assert.True(objLoaded.SaveEdit())
        ' The edit replaces the bank posting: -35, not -60.
        Assert.Equal(-35D, Nominal("760"))
    End Sub

    <Fact>
    Public Sub RecurringInvoiceAndPaymentAreDueAppliedAndCancelled()
        Dim objRecurringInvoice As New clsRecurringPurchaseInvoice
        objRecurringInvoice.sDescription = "Rent"
        objRecurringInvoice.sSuppCode = sSupplier
        ' Started a month ago, monthly, three times: two invoices are due today.
        objRecurringInvoice.dStart = Date.Today.AddMonths(-1)
        ' Monthly, three times from a month ago: the start date and today are due, and the third
        ' falls next month.
        objRecurringInvoice.iInterval = 1
        objRecurringInvoice.iIterations = 3
        objRecurringInvoice.sAnalysisCode = "400"
        objRecurringInvoice.fAmount = 100
        objRecurringInvoice.sVatCode = "S"
        Assert.True(objRecurringInvoice.Save())

        Dim objRecurringPayment As New clsRecurringPurchasePayment
        objRecurringPayment.sDescription = "Rent payment"
        objRecurringPayment.sSuppCode = sSupplier
        objRecurringPayment.sBankCode = "760"
        objRecurringPayment.dStart = Date.Today
        objRecurringPayment.iInterval = 1
        objRecurringPayment.iIterations = 12
        objRecurringPayment.fAmount = 123
        Assert.True(objRecurringPayment.Save())

        Assert.True(DataAccess.dbCalcRecurringPurchaseInvsDue())
        ' One due row per occurrence up to today.
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGPURCHASESDUE WHERE RecurringID = @p0", objRecurringInvoice.lID)))
        ' The net 100 with code S comes to a total of 123, the same as Invoice(100, 23).
        Assert.Equal(123D, CDec(Scalar("SELECT MAX(TotAmt) FROM RECURRINGPURCHASESDUE WHERE RecurringID = @p0", objRecurringInvoice.lID)))
        ' Applying turns the two due rows into two 'I' invoices.
        Assert.True(DataAccess.dbApplyRecurringPurchaseInvsDue())
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM PURCHASES WHERE RecurringID = @p0 AND Type = 'I'", objRecurringInvoice.lID)))
        ' Once applied, the occurrences are not due again, so the recount is 0.
        Assert.True(DataAccess.dbCalcRecurringPurchaseInvsDue())
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGPURCHASESDUE WHERE RecurringID = @p0", objRecurringInvoice.lID)))

        ' The payment starts today, so one instalment of 123 is due and posts -123 to 760.
        Assert.True(DataAccess.dbCalcRecurringPurchasePaysDue())
        Assert.True(DataAccess.dbApplyRecurringPurchasePaysDue())
        Assert.Equal(-123D, Nominal("760"))

        ' Cancelled, the invoice has nothing further due.
        Assert.True(DataAccess.dbRecurringPurchaseTransactionCancel(objRecurringInvoice.lID))
        ' Deleting the applied invoices before recounting means a zero count here comes from the
        ' cancel, not from those occurrences having been applied.
        Exec("DELETE FROM PURCHASES WHERE RecurringID = @p0 AND Type = 'I'", objRecurringInvoice.lID)
        Assert.True(DataAccess.dbCalcRecurringPurchaseInvsDue())
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGPURCHASESDUE WHERE RecurringID = @p0", objRecurringInvoice.lID)))
    End Sub

    <Fact>
    Public Sub TimeIsRecordedAgainstAClientMatter()
        Dim objEntry As New clsTimeEntry
        objEntry.dTrans = Date.Today
        objEntry.sRef = "T1"
        objEntry.sStaff = "ADM"
        objEntry.sPostedby = "ADMIN"
        Dim objItem As New clsTimeItem
        objItem.sClient = sClient
        objItem.sMatter = sMatter
        objItem.sWorkType = "ATT"
        objItem.sRateCode = "1"
        objItem.fRateAmount = 120
        objItem.fTimeUnits = 1.5
        objItem.fValue = 180
        objItem.sDetail = "Meeting"
        objEntry.colTimeItems.Add(objItem)

        ' Units that do not add up to the control total are refused.
        objEntry.fControlTimeUnits = 2
        ' The item's 1.5 units do not match the control of 2, so Save is refused.
        Assert.False(objEntry.Save())
        objEntry.fControlTimeUnits = 1.5
        Assert.True(objEntry.Save())
        ' Value is the rate times the units: 120 × 1.5 = 180.
        Assert.Equal(180D, CDec(Scalar("SELECT Value FROM `TIME` WHERE AccNo = @p0 AND Matter = @p1", sClient, sMatter)))

        ' An item with no detail keeps its place: the next item's detail stays with that item.
        objEntry = New clsTimeEntry With {.dTrans = Date.Today, .sRef = "T2", .sStaff = "ADM", .sPostedby = "ADMIN", .fControlTimeUnits = 1.5}
        ' Two items of 1 and 0.5 units, valued 120 and 60, match the control of 1.5. Only the
        ' second item has a detail.
        For Each fUnits As Double In {1, 0.5}
            objEntry.colTimeItems.Add(New clsTimeItem With {.sClient = sClient, .sMatter = sMatter, .sWorkType = "ATT", .sRateCode = "1",
                                      .fRateAmount = 120, .fTimeUnits = fUnits, .fValue = 120 * fUnits, .sDetail = If(fUnits = 1, "", "Letter")})
        Next
        Assert.True(objEntry.Save())
        ' Each detail is checked by the row's units, so a shift of "Letter" onto the 1-unit item
        ' would show here.
        Assert.Equal("Letter", Scalar("SELECT Detail FROM `TIME` WHERE AccNo = @p0 AND Units = 0.5", sClient))
        Assert.Equal("", Scalar("SELECT COALESCE(Detail, '') FROM `TIME` WHERE AccNo = @p0 AND Units = 1", sClient))
    End Sub

End Class
