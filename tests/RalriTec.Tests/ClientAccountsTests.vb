Imports RalriTec
Imports Xunit

'Accounts > Client Accounts and Accounts > Bank and Cash Entries: client transactions,
'transfers, reconciliations, cheque payments, cash receipts, lodgements and recurring cheque
'payments, through the program's classes and DataAccess against the database.
Public Class ClientAccountsTests

    ''' <summary>
    ''' Account number of the one client this test owns; Balance filters CLIENTBANK on it, so other
    ''' tests' postings never reach the figures checked here.
    ''' </summary>
    Private ReadOnly sClient As String
    ''' <summary>
    ''' Both matters belong to sClient, and both start with nothing posted, so every balance
    ''' asserted below comes only from this test's own postings.
    ''' </summary>
    Private ReadOnly sMatter1 As String
    Private ReadOnly sMatter2 As String
    ''' <summary>
    ''' The constructor makes sBank1 the current bank (Current1, Current2) and sBank2 the deposit
    ''' bank (Deposit1, Deposit2) of both matters, so C1 postings land at sBank1 and D1 postings at
    ''' sBank2.
    ''' </summary>
    Private ReadOnly sBank1 As String
    Private ReadOnly sBank2 As String

    ' Each test gets its own client, two matters and two client banks, so tests do not see each
    ' other's balances or reconciliation items.
    Public Sub New()
        ' Eight upper-case hex characters from a new GUID. xUnit builds a new instance for each
        ' test, so each test gets a new key, and each of the five codes is a prefix letter plus
        ' this key.
        Dim sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        sClient = "C" & sKey
        sMatter1 = "M" & sKey
        sMatter2 = "N" & sKey
        sBank1 = "B" & sKey
        sBank2 = "D" & sKey
        ' The banks and the client are inserted before the matters that name them.
        Exec("INSERT INTO BANK (Code, Description) VALUES (@p0, 'Client bank one'), (@p1, 'Client bank two')", sBank1, sBank2)
        Exec("INSERT INTO CLIENTS (AccountNo, Surname, Forename) VALUES (@p0, 'Walsh', 'Mary')", sClient)
        ' @p2 fills both current columns and @p3 both deposit columns, which is why the split
        ' receipt's D1 row is asserted to sit at sBank2 and the reconciliation finds C1 items at
        ' sBank1.
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description, Current1, Current2, Deposit1, Deposit2) VALUES (@p0, @p1, 'Sale', @p2, @p2, @p3, @p3)", sClient, sMatter1, sBank1, sBank2)
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description, Current1, Current2, Deposit1, Deposit2) VALUES (@p0, @p1, 'Probate', @p2, @p2, @p3, @p3)", sClient, sMatter2, sBank1, sBank2)
    End Sub

#Region "Helpers"
    ' Receipts less payments on one client account of a matter.
    Private Function Balance(ByVal sMatter As String, ByVal sCorD As String) As Decimal
        ' Type 'R' adds and any other type subtracts, and COALESCE turns no rows into 0. For
        ' example, a 500 receipt and a 120 payment give 500 - 120 = 380.
        Return CDec(Scalar("SELECT COALESCE(SUM(CASE WHEN Type = 'R' THEN Amount ELSE -Amount END), 0) FROM CLIENTBANK WHERE AccNo = @p0 AND MatterNo = @p1 AND CorD = @p2", sClient, sMatter, sCorD))
    End Function

    ''' <summary>
    ''' Posts one client transaction for sClient dated 1 March 2024; passing "P" as sType makes it a
    ''' payment. sCorD is never set here, yet the load-back in the first job shows such a posting
    ''' lands on C1.
    ''' </summary>
    Private Function Receipt(ByVal sMatter As String, ByVal fC1 As Double, Optional ByVal sType As String = "R") As clsClientTran
        Dim objTran As New clsClientTran
        objTran.dTransDate = New Date(2024, 3, 1)
        objTran.sType = sType
        objTran.sRefNo = "REF"
        objTran.sClient = sClient
        objTran.sMatter = sMatter
        objTran.sDetail1 = "Test"
        objTran.fAmountC1 = fC1
        ' Asserting here stops the test at the failed save instead of at a later balance that
        ' would be wrong for an unrelated reason.
        Assert.True(objTran.Save())
        Return objTran
    End Function

    ''' <summary>
    ''' Saves one office bank-and-cash entry dated 5 March 2024 on the given bank, posted to nominal
    ''' code 400; the jobs use "P" for cheques and "R" for receipts.
    ''' </summary>
    Private Function Entry(ByVal sType As String, ByVal sBank As String, ByVal fAmount As Double) As clsBankAndCashEntry
        Dim objEntry As New clsBankAndCashEntry
        objEntry.sType = sType
        objEntry.dTransDate = New Date(2024, 3, 5)
        objEntry.sBankCode = sBank
        objEntry.sRefNo = "CHQ"
        objEntry.fAmount = fAmount
        objEntry.sDetail = "Office entry"
        ' The payee carries sClient, so the cash receipt job can check it came back unchanged.
        objEntry.sPayee = "Supplier " & sClient
        objEntry.sNominalCode = "400"
        Assert.True(objEntry.Save())
        Return objEntry
    End Function
#End Region

#Region "Jobs"
    'J12 Post transactions: a receipt, a payment, one edited and loaded back, several at once.
    <Fact>
    Public Sub PostsEditsAndLoadsClientTransactions()
        Receipt(sMatter1, 500)
        Dim objPayment As clsClientTran = Receipt(sMatter1, 120, "P")
        ' 500 received less 120 paid leaves 380 on C1.
        Assert.Equal(380D, Balance(sMatter1, "C1"))

        ' Save filled lTransNo, and this constructor reloads the row by that number.
        Dim objLoaded As New clsClientTran(objPayment.lTransNo)
        Assert.Equal("P", objLoaded.sType)
        Assert.Equal(sMatter1, objLoaded.sMatter)
        ' The loaded row names C1 although Receipt never set sCorD.
        Assert.Equal("C1", objLoaded.sCorD)
        Assert.Equal(120.0, objLoaded.fAmountC1)
        Assert.False(objLoaded.bIsTransfer)
        objLoaded.fAmountC1 = 150
        objLoaded.sDetail1 = "Changed"
        Assert.True(objLoaded.SaveEdit())
        ' SaveEdit replaced the 120 with 150 instead of adding a second payment: 500 - 150 = 350,
        ' where an added row would have left 230.
        Assert.Equal(350D, Balance(sMatter1, "C1"))
        Assert.Equal("Changed", New clsClientTran(objPayment.lTransNo).sDetail1)

        ' The split lists are semicolon-separated and matched by position, so sMatter1 takes 10.5
        ' and sMatter2 takes 4.25; fTotalAmount is their sum, 14.75.
        Dim objMult As New clsClientTran
        objMult.bIsSplit = True
        objMult.dTransDate = New Date(2024, 3, 2)
        objMult.sType = "R"
        objMult.sCorD = "D1"
        objMult.sClientSplit = sClient & ";" & sClient
        objMult.sMatterSplit = sMatter1 & ";" & sMatter2
        objMult.sAmountSplit = "10.5;4.25"
        objMult.fTotalAmount = 14.75
        Assert.True(objMult.Save())
        ' Each matter's D1 account was empty, so its balance equals its share of the split.
        Assert.Equal(10.5D, Balance(sMatter1, "D1"))
        Assert.Equal(4.25D, Balance(sMatter2, "D1"))
        ' The deposit account of the matter is at the matter's deposit bank.
        Assert.Equal(sBank2, Scalar("SELECT Bank FROM CLIENTBANK WHERE Number = @p0", objMult.lTransNo))
    End Sub

    'J13 Transfers: current to deposit, matter to matter, client to office and back, bank to bank.
    <Fact>
    Public Sub MakesEachKindOfClientTransfer()
        ' The 1000 received on sMatter1 C1 funds every transfer out of it below.
        Receipt(sMatter1, 1000)

        ' With iDirection 0, 200 leaves C1 and arrives on D1 of the same matter.
        Dim objCurrToDep As New clsClientTransferCurrToDep With {.iDirection = 0, .dTransDate = New Date(2024, 3, 3), .sClient = sClient, .sMatter = sMatter1, .sFromCorD = "C1", .sToCorD = "D1", .fAmount = 200}
        Assert.True(objCurrToDep.Save())
        ' 100 moves from sMatter1 C1 to sMatter2 C1.
        Dim objMattToMatt As New clsClientTransferMattToMatt With {.dTransDate = New Date(2024, 3, 3), .sFromClient = sClient, .sFromMatter = sMatter1, .sFromCorD = "C1", .sToClient = sClient, .sToMatter = sMatter2, .sToCorD = "C1", .fAmount = 100}
        Assert.True(objMattToMatt.Save())
        ' With iDirection 0, 50 goes from sMatter1 C1 to office bank 760; the next object, with
        ' iDirection 1, brings 30 from 760 into sMatter2 C1.
        Dim objClntToOff As New clsClientTransferClntToOff With {.iDirection = 0, .dTransDate = New Date(2024, 3, 3), .sClient = sClient, .sMatter = sMatter1, .sCorD = "C1", .sOfficeBank = "760", .fAmount = 50}
        Assert.True(objClntToOff.Save())
        Dim objOffToClnt As New clsClientTransferClntToOff With {.iDirection = 1, .dTransDate = New Date(2024, 3, 3), .sClient = sClient, .sMatter = sMatter2, .sCorD = "C1", .sOfficeBank = "760", .fAmount = 30}
        Assert.True(objOffToClnt.Save())
        ' This transfer names no client or matter, so it changes no matter balance; the count
        ' below finds its two CLIENTBANK rows with a null AccNo, one for each bank.
        Dim objBankToBank As New clsClientTransferBankToBank With {.dTransDate = New Date(2024, 3, 3), .sFromBank = sBank1, .sToBank = sBank2, .fAmount = 75}
        Assert.True(objBankToBank.Save())

        ' sMatter1 C1: 1000 - 200 - 100 - 50 = 650. D1: 200. sMatter2 C1: 100 + 30 = 130.
        Assert.Equal(650D, Balance(sMatter1, "C1"))
        Assert.Equal(200D, Balance(sMatter1, "D1"))
        Assert.Equal(130D, Balance(sMatter2, "C1"))
        ' The client-to-office transfer also writes a CASH receipt; the subquery finds its TransID
        ' through the transfer's CLIENTBANK row.
        Assert.Equal(50D, CDec(Scalar("SELECT Amount FROM CASH WHERE TransID = (SELECT TransID FROM CLIENTBANK WHERE Number = @p0) AND Type = 'R'", objClntToOff.lTransNo)))
        ' The office side reaches the nominal ledger: office bank against debtors control.
        Assert.Equal(50D, CDec(Scalar("SELECT SUM(Amount) FROM TRANS WHERE Type = 'N' AND NomCode = '760' AND TransID = (SELECT TransID FROM CLIENTBANK WHERE Number = @p0)", objClntToOff.lTransNo)))
        ' The -50 on 700 offsets the +50 on 760, so the transfer's two nominal postings net to
        ' zero.
        Assert.Equal(-50D, CDec(Scalar("SELECT SUM(Amount) FROM TRANS WHERE Type = 'N' AND NomCode = '700' AND TransID = (SELECT TransID FROM CLIENTBANK WHERE Number = @p0)", objClntToOff.lTransNo)))
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTBANK WHERE Bank IN (@p0, @p1) AND AccNo IS NULL AND Amount = 75", sBank1, sBank2)))

        ' A transfer side opens as a transfer, and an edit of its amount moves both sides.
        Dim objSide As New clsClientTran(objCurrToDep.lTransNo)
        Assert.True(objSide.bIsTransfer)
        ' Editing one side from 200 to 250 must move both sides: C1 drops from 650 to 600 and D1
        ' rises from 200 to 250.
        objSide.fAmountC1 = 250
        Assert.True(objSide.SaveEdit())
        Assert.Equal(600D, Balance(sMatter1, "C1"))
        Assert.Equal(250D, Balance(sMatter1, "D1"))
    End Sub

    'J14 Client bank reconciliation: the items of the bank, ticked and saved, start the next one.
    <Fact>
    Public Sub ReconcilesAClientBank()
        ' Three C1 postings at sBank1: 300 in and 100 out on sMatter1, and 40 in on sMatter2.
        Dim objIn As clsClientTran = Receipt(sMatter1, 300)
        Dim objOut As clsClientTran = Receipt(sMatter1, 100, "P")
        Receipt(sMatter2, 40)
        ' Items are chosen by bank and date range, not by client, so all three show up even though
        ' they belong to two matters; the count relies on sBank1 being this test's own bank.
        Dim colItems As List(Of clsReconciliationItem) = DataAccess.dbGetClientReconciliationItems(sBank1, New Date(2024, 1, 1), New Date(2024, 3, 31))
        Assert.Equal(3, colItems.Count)

        ' A "C" before the bank code marks a client-bank reconciliation, and the office one uses
        ' "O". Transaction numbers and cleared dates are matched by position, so only the 300 and
        ' the 100 are ticked and the 40 stays open.
        Dim objRec As New clsReconciliation With {.sRecType = "C" & sBank1, .dOpening = New Date(2024, 1, 1), .fOpeningBal = 0, .dClosing = New Date(2024, 3, 31), .fClosingBal = 200,
                                                  .sTransNoSplit = objIn.lTransNo & ";" & objOut.lTransNo, .sDateSplit = "2024-03-31;2024-03-31"}
        ' Difference works out closing - (opening + ticked): 200 - (0 + 300 - 100) = 0.
        Assert.Equal(0.0, objRec.Difference(300 - 100))
        Assert.True(objRec.Save())

        ' The saved reconciliation comes back as the last one for this type, and its closing date
        ' is where the next period starts.
        Dim objLast As clsReconciliation = DataAccess.dbGetLastReconciliation("C" & sBank1)
        Assert.Equal(New Date(2024, 3, 31), objLast.dClosing)
        Assert.Equal(200.0, objLast.fClosingBal)
        ' From 31 March to 30 April, only the unticked 40 receipt is left; the ticked pair no
        ' longer appears.
        colItems = DataAccess.dbGetClientReconciliationItems(sBank1, objLast.dClosing, New Date(2024, 4, 30))
        Assert.Single(colItems)
        Assert.Equal(40.0, colItems(0).fAmount)
    End Sub

    'J28 Office bank reconciliation: cheques and lodged receipts of the office bank.
    <Fact>
    Public Sub ReconcilesAnOfficeBank()
        ' A nominal code for a second office bank, made from the last two characters of the client
        ' code and inserted into NOMINAL so Entry can post to it.
        Dim sOfficeBank As String = "Z" & Right(sClient, 2)
        Exec("INSERT INTO NOMINAL (Code, Description) VALUES (@p0, 'Second office bank')", sOfficeBank)
        Dim objCheque As clsBankAndCashEntry = Entry("P", sOfficeBank, 80)
        Dim objReceipt As clsBankAndCashEntry = Entry("R", sOfficeBank, 120)
        Dim colItems As List(Of clsReconciliationItem) = DataAccess.dbGetOfficeReconciliationItems(sOfficeBank, New Date(2024, 1, 1), New Date(2024, 3, 31))
        ' An 80 cheque and a 120 receipt on that bank, and nothing else.
        Assert.Equal(2, colItems.Count)
        ' Both items carry Entry's nominal code 400 as sAnalysisCode, so it does not matter which
        ' one comes first.
        Assert.Equal("400", colItems(0).sAnalysisCode)

        ' Opening 1000 with only the 80 cheque ticked: 1000 - 80 = 920 at the close.
        Dim objRec As New clsReconciliation With {.sRecType = "O" & sOfficeBank, .dOpening = New Date(2024, 1, 1), .fOpeningBal = 1000, .dClosing = New Date(2024, 3, 31), .fClosingBal = 920,
                                                  .sTransNoSplit = CStr(objCheque.lTransNo), .sDateSplit = "2024-03-31"}
        Assert.True(objRec.Save())
        ' After the 31 March close, only the unticked receipt remains.
        colItems = DataAccess.dbGetOfficeReconciliationItems(sOfficeBank, New Date(2024, 3, 31), New Date(2024, 4, 30))
        Assert.Single(colItems)
        Assert.Equal(objReceipt.lTransNo, colItems(0).lTransNo)
        Assert.Equal(920.0, DataAccess.dbGetLastReconciliation("O" & sOfficeBank).fClosingBal)
    End Sub

    'J26 Cheque payments: one plain and one split, edited, loaded, the plain one cancelled.
    <Fact>
    Public Sub PaysEditsAndCancelsCheques()
        ' A 60 cheque on bank 760 with a single nominal code.
        Dim objCheque As clsBankAndCashEntry = Entry("P", "760", 60)
        ' 90 spread over nominal codes 400 and 410, with the amounts matched by position as 30 and
        ' 60; they add up to fAmount.
        Dim objSplit As New clsBankAndCashEntry With {.sType = "P", .dTransDate = New Date(2024, 3, 6), .sBankCode = "760", .sRefNo = "CHQ2", .fAmount = 90, .sPayee = "Various",
                                                      .bNominalIsSplit = True, .sNominalSplit = "400;410", .sAmountSplit = "30;60"}
        Assert.True(objSplit.Save())
        ' The split check is made by transaction number and tells the two cheques apart.
        Assert.True(DataAccess.dbCheckBankandCashEntryIsSplit(objSplit.lTransNo))
        Assert.False(DataAccess.dbCheckBankandCashEntryIsSplit(objCheque.lTransNo))

        Dim objLoaded As New clsBankAndCashEntry(objCheque.lTransNo)
        Assert.Equal("P", objLoaded.sType)
        Assert.Equal("760", objLoaded.sBankCode)
        Assert.Equal("400", objLoaded.sNominalCode)
        objLoaded.fAmount = 65
        objLoaded.sPayee = "Landlord"
        ' Amount 60 becomes 65 and the payee changes; reloading shows the new amount was stored.
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal(65.0, New clsBankAndCashEntry(objCheque.lTransNo).fAmount)

        ' Until it is cancelled, the cheque still passes the edit check.
        Assert.True(DataAccess.dbValidateBankandCashEntryEdit(objCheque.lTransNo))
        ' Cancel Cheque cancels the row selected now, though no click put its number in the box.
        Using objMessages As New Messages
            Using frm As New frmChequePayment
                Dim grd As DataGridView = CType(frm.Controls.Find("grdChequePayment", True)(0), DataGridView)
                ' Makes the grid row whose first cell holds the cheque's number the current one
                ' before the button is clicked.
                grd.CurrentCell = grd.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(objCheque.lTransNo)).Cells(0)
                CType(frm.Controls.Find("btnCancelCheque", True)(0), Button).PerformClick()
                frm.Hide()
            End Using
        End Using
        ' Once cancelled, the cheque no longer passes the edit check.
        Assert.False(DataAccess.dbValidateBankandCashEntryEdit(objCheque.lTransNo))
        ' The split cheque keeps Cancel 'N', so the cancel reached only the selected row.
        Assert.Equal("N", Scalar("SELECT Cancel FROM CASH WHERE Number = @p0", objSplit.lTransNo))
        ' A cheque is cancelled once only.
        Assert.False(DataAccess.dbBankandCashEntryCancel(objCheque.lTransNo))
    End Sub

    'J27 Cash receipts: a receipt is saved to the cash account and loads back as a receipt.
    <Fact>
    Public Sub TakesACashReceipt()
        ' A 45 receipt on 770 loads back with the same type, bank, amount and the payee that Entry
        ' tagged with sClient.
        Dim objReceipt As clsBankAndCashEntry = Entry("R", "770", 45)
        Dim objLoaded As New clsBankAndCashEntry(objReceipt.lTransNo)
        Assert.Equal("R", objLoaded.sType)
        Assert.Equal("770", objLoaded.sBankCode)
        Assert.Equal(45.0, objLoaded.fAmount)
        Assert.Equal("Supplier " & sClient, objLoaded.sPayee)
    End Sub

    'J29 Lodgements: ticked receipts are lodged to the bank and leave the list.
    <Fact>
    Public Sub LodgesTickedReceipts()
        ' Three receipts of 25, 35 and 15 waiting to be lodged.
        Dim objA As clsBankAndCashEntry = Entry("R", "770", 25)
        Dim objB As clsBankAndCashEntry = Entry("R", "770", 35)
        Dim objC As clsBankAndCashEntry = Entry("R", "770", 15)
        ' The lodgement list can hold other tests' receipts, so rows are counted only among these
        ' three numbers.
        Dim objItems As New dsLodgementItems
        Dim objAdapter As New dsLodgementItemsTableAdapters.spGetLodgementItemsTableAdapter
        objAdapter.Fill(objItems.spGetLodgementItems)
        Assert.Equal(3, objItems.spGetLodgementItems.Select("Number IN (" & objA.lTransNo & "," & objB.lTransNo & "," & objC.lTransNo & ")").Length)

        ' Only A and B are ticked: 25 + 35 = 60.
        Dim sSplit As String = objA.lTransNo & ";" & objB.lTransNo
        ' The total must be that of the receipts lodged.
        Assert.False(DataAccess.dbPerformLodgement(New clsLodgement("760", New Date(2024, 3, 7), "L1", 99, sSplit)))
        ' With the matching total of 60, the lodgement to bank 760 goes through.
        Assert.True(DataAccess.dbPerformLodgement(New clsLodgement("760", New Date(2024, 3, 7), "L1", 60, sSplit)))

        objAdapter.Fill(objItems.spGetLodgementItems)
        ' Refilling the same table leaves C (15) listed, while A and B are gone.
        Assert.Equal(1, objItems.spGetLodgementItems.Select("Number IN (" & objA.lTransNo & "," & objB.lTransNo & "," & objC.lTransNo & ")").Length)
        ' A lodged receipt now reads as being on bank 760 and fails the edit check.
        Assert.Equal("760", New clsBankAndCashEntry(objA.lTransNo).sBankCode)
        Assert.False(DataAccess.dbValidateBankandCashEntryEdit(objA.lTransNo))
    End Sub

    'J30 Recurring cheque payments: added, scanned due, applied, and one cancelled.
    <Fact>
    Public Sub AppliesAndCancelsRecurringChequePayments()
        ' 100 a month starting one month ago: the payments at the start and one interval later
        ' both fall on or before today, so two are due.
        Dim objRent As New clsRecurringChequePayment With {.sDescription = "Rent " & sClient, .sLogCode = "760", .sNomCode = "400", .sPayee = "Landlord", .fAmount = 100,
                                                           .dStart = Today.AddMonths(-1), .iInterval = 1, .iIterations = 12}
        Assert.True(objRent.Save())
        ' The same schedule at 40 on nominal 410; it is cancelled before the due payments are
        ' applied.
        Dim objLease As New clsRecurringChequePayment With {.sDescription = "Lease " & sClient, .sLogCode = "760", .sNomCode = "410", .sPayee = "Lessor", .fAmount = 40,
                                                            .dStart = Today.AddMonths(-1), .iInterval = 1, .iIterations = 12}
        Assert.True(objLease.Save())

        Assert.True(DataAccess.dbCalcRecurringChequePaymentsDue())
        ' The calculation writes one RECURRINGCASHDUE row for each due payment, so Rent has 2.
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGCASHDUE WHERE RecurringID = @p0", objRent.lID)))

        ' Cancelling Lease's due payments first means the apply step posts nothing for it.
        Assert.True(DataAccess.dbRecurringChequePaymentTransactionCancel(objLease.lID))
        Assert.True(DataAccess.dbApplyRecurringChequePaymentsDue())
        ' The apply step turns each due row into a CASH payment tagged with its template's
        ' RecurringID.
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM CASH WHERE RecurringID = @p0 AND Type = 'P'", objRent.lID)))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM CASH WHERE RecurringID = @p0", objLease.lID)))
        Dim objApplied As New dsRECURRINGCASHAPPLIED
        Dim objAdapter As New dsRECURRINGCASHAPPLIEDTableAdapters.CASHTableAdapter
        objAdapter.Fill(objApplied.CASH)
        ' The applied list reads CASH through its own adapter; the description holds sClient, so
        ' the 2 rows found are this test's own.
        Assert.Equal(2, objApplied.CASH.Select("Description = 'Rent " & sClient & "'").Length)
    End Sub
#End Region

#Region "Rules"
    'A payment may not take a matter's client account below zero; each account and matter is
    'checked on its own balance.
    <Fact>
    Public Sub OverdrawnCheckUsesTheBalanceOfThatAccount()
        Receipt(sMatter1, 100)
        ' Paying exactly the 100 balance is allowed, and one cent more overdraws.
        Assert.False(DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter1, "C1", 100))
        Assert.True(DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter1, "C1", 100.01))
        ' D1 of the same matter and C1 of sMatter2 hold nothing, so even 1 overdraws them: each
        ' matter's accounts are checked apart.
        Assert.True(DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter1, "D1", 1))
        Assert.True(DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter2, "C1", 1))
        Receipt(sMatter1, 40, "P")
        ' After a 40 payment, 60 is left, so 60.01 overdraws.
        Assert.True(DataAccess.dbCheckClientBankOverdrawn(sClient, sMatter1, "C1", 60.01))
        ' A payment that was let through anyway is flagged.
        Dim objOver As clsClientTran = Receipt(sMatter1, 70, "P")
        ' Receipt asserted that Save returned True, so the 70 payment was stored although it
        ' leaves C1 at 100 - 40 - 70 = -10, and its row carries ODFlag 'Y'.
        Assert.Equal("Y", Scalar("SELECT ODFlag FROM CLIENTBANK WHERE Number = @p0", objOver.lTransNo))
    End Sub

    'A reconciliation balances when the opening balance plus the ticked items (money out
    'negative) equals the statement balance.
    <Fact>
    Public Sub ReconciliationBalancesOnTheTickedItems()
        Dim objRec As New clsReconciliation With {.fOpeningBal = 1000, .fClosingBal = 1250.5}
        ' 1250.5 - (1000 + 250.5) = 0.
        Assert.Equal(0.0, objRec.Difference(300.5 - 50))
        ' With 200.5 ticked, 1250.5 - 1200.5 = 50 is still unexplained.
        Assert.Equal(50.0, objRec.Difference(300.5 - 100))
        ' Ticking 250.51 goes one cent too far; the result is compared exactly, so it must come
        ' out as -0.01 with no floating-point remainder.
        Assert.Equal(-0.01, objRec.Difference(250.51))
    End Sub

    'Payment k of a recurring payment is due k intervals (months) after the start; only those
    'due by today and not yet made are listed, and a template with all payments made completes.
    <Fact>
    Public Sub RecurringPaymentsFallDueEveryIntervalUpToTheIterations()
        Dim dStart As Date = Today.AddMonths(-5)
        ' Every 2 months from five months ago: due at 0, 2 and 4 months, while 6 months is still
        ' ahead, so 3 of the 12 are due.
        Dim objQuarterly As New clsRecurringChequePayment With {.sDescription = "Q " & sClient, .sLogCode = "760", .sNomCode = "400", .fAmount = 10, .dStart = dStart, .iInterval = 2, .iIterations = 12}
        Assert.True(objQuarterly.Save())
        ' Monthly with only 2 iterations: both payments are already past.
        Dim objShort As New clsRecurringChequePayment With {.sDescription = "S " & sClient, .sLogCode = "760", .sNomCode = "400", .fAmount = 10, .dStart = dStart, .iInterval = 1, .iIterations = 2}
        Assert.True(objShort.Save())
        ' Starting tomorrow, so nothing is due yet.
        Dim objFuture As New clsRecurringChequePayment With {.sDescription = "F " & sClient, .sLogCode = "760", .sNomCode = "400", .fAmount = 10, .dStart = Today.AddDays(1), .iInterval = 1, .iIterations = 2}
        Assert.True(objFuture.Save())

        Assert.True(DataAccess.dbCalcRecurringChequePaymentsDue())
        Dim objDue As New dsRECURRINGCASHDUE
        Dim objAdapter As New dsRECURRINGCASHDUETableAdapters.RECURRINGCASHDUETableAdapter
        objAdapter.Fill(objDue.RECURRINGCASHDUE)
        ' This template's rows, sorted by Date so that index 0 is the start.
        Dim aQuarterly() As DataRow = objDue.RECURRINGCASHDUE.Select("RecurringID = " & objQuarterly.lID, "Date")
        Assert.Equal(3, aQuarterly.Length)
        Assert.Equal(dStart, CDate(aQuarterly(0)("Date")))
        Assert.Equal(dStart.AddMonths(2), CDate(aQuarterly(1)("Date")))
        Assert.Equal(dStart.AddMonths(4), CDate(aQuarterly(2)("Date")))
        Assert.Equal(2, objDue.RECURRINGCASHDUE.Select("RecurringID = " & objShort.lID).Length)
        Assert.Empty(objDue.RECURRINGCASHDUE.Select("RecurringID = " & objFuture.lID))

        Assert.True(DataAccess.dbApplyRecurringChequePaymentsDue())
        ' Recalculating after the apply lists none of Quarterly's paid dates again.
        Assert.True(DataAccess.dbCalcRecurringChequePaymentsDue())
        objAdapter.Fill(objDue.RECURRINGCASHDUE)
        Assert.Empty(objDue.RECURRINGCASHDUE.Select("RecurringID = " & objQuarterly.lID))
        ' Short has made both of its payments and is marked Completed; Quarterly still has 12 - 3
        ' = 9 to go.
        Assert.True(CBool(Scalar("SELECT Completed FROM RECURRINGCASH WHERE ID = @p0", objShort.lID)))
        Assert.False(CBool(Scalar("SELECT Completed FROM RECURRINGCASH WHERE ID = @p0", objQuarterly.lID)))
    End Sub
#End Region

End Class
