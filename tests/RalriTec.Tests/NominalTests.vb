Imports RalriTec
Imports Xunit

'Accounts > Nominal Ledger and Utilities > Nominal Check: nominal accounts and budgets,
'journals, accruals and prepayments, recurring journals, the nominal check, through the program's
'classes and DataAccess against the database.
Public Class NominalTests

    ''' <summary>
    ''' Set once per test instance by the constructor, so each test's journals, budgets and
    ''' recurring entries sit on codes of its own.
    ''' </summary>
    Private ReadOnly sCode1 As String
    Private ReadOnly sCode2 As String

    ' Each test gets two nominal codes of its own (digits are not needed: codes are text).
    Public Sub New()
        ' A three-character "X" code and a three-character "Y" code are picked before either row
        ' is inserted.
        sCode1 = UnusedCode("X")
        sCode2 = UnusedCode("Y")
        ' One statement adds both rows, with @p0 and @p1 taking the two codes in argument order.
        ' sCode1 is the debit side of the helper journals and sCode2 the credit side.
        Exec("INSERT INTO NOMINAL (Code, Description, Category, IsSystem) VALUES (@p0, 'Test expense', 'EXP', 0), (@p1, 'Test bank', 'ASSET', 0)", sCode1, sCode2)
    End Sub

#Region "Helpers"
    ' Nominal codes are three characters: each test takes one that no earlier test left behind.
    Private Shared Function UnusedCode(ByVal sPrefix As String) As String
        Do
            ' Two upper-case hex characters give 256 candidates per prefix, such as "X3F". The
            ' COUNT query rejects any code already in NOMINAL, and the loop then draws again.
            Dim sCode As String = sPrefix & Guid.NewGuid().ToString("N").Substring(0, 2).ToUpper()
            If CLng(Scalar("SELECT COUNT(*) FROM NOMINAL WHERE Code = @p0", sCode)) = 0 Then Return sCode
        Loop
    End Function

    ''' <summary>
    ''' Builds a journal but does not save it: one line debiting sCode1 and one crediting sCode2.
    ''' Passing unequal amounts gives an unbalanced journal for the refusal test.
    ''' </summary>
    Private Function Journal(ByVal dDate As Date, ByVal fDebit As Double, ByVal fCredit As Double) As clsJournalTransaction
        Dim objJournal As New clsJournalTransaction
        objJournal.dTransDate = dDate
        objJournal.colDrEntries.Add(New clsJournalEntry(sCode1, "Rent", "D", fDebit))
        objJournal.colCrEntries.Add(New clsJournalEntry(sCode2, "Rent paid", "C", fCredit))
        Return objJournal
    End Function

    ' The journals posted to this test's codes.
    Private Function JournalCount() As Long
        ' DISTINCT counts each journal once, however many of its lines use sCode1.
        Return CLng(Scalar("SELECT COUNT(DISTINCT TransID) FROM JOURNAL WHERE Code = @p0", sCode1))
    End Function
#End Region

    <Fact>
    Public Sub NominalAccountIsAddedEditedAndDeleted()
        ' A "Z" code using sCode1's last two characters. It is not looked up in the table; its
        ' uniqueness is asserted instead, before the save.
        Dim sCode As String = "Z" & sCode1.Substring(1)
        Dim objNominal As New clsNominal
        objNominal.sCode = sCode
        objNominal.sDescription = "Stationery"
        objNominal.sCategory = "EXP"
        Assert.True(DataAccess.dbCheckNominalCodeUnique(sCode))
        Assert.True(objNominal.Save())

        Dim objLoaded As New clsNominal(sCode)
        Assert.Equal("Stationery", objLoaded.sDescription)
        objLoaded.sDescription = "Office stationery"
        ' SaveEdit updates the existing row, whereas Save adds a new row and is refused for a code
        ' that already exists.
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal("Office stationery", New clsNominal(sCode).sDescription)

        Assert.True(DataAccess.dbNominalDelete(sCode))
        ' Appending "" turns a Nothing description into a string, so the comparison holds whether
        ' the failed load leaves it Nothing or empty.
        Assert.Equal("", New clsNominal(sCode).sDescription & "")
    End Sub

    <Fact>
    Public Sub DuplicateNominalCodeIsRefused()
        ' sCode1 was inserted by the constructor, so the uniqueness check returns False and Save
        ' is refused.
        Assert.False(DataAccess.dbCheckNominalCodeUnique(sCode1))
        Dim objNominal As New clsNominal
        objNominal.sCode = sCode1
        objNominal.sDescription = "Again"
        Assert.False(objNominal.Save())
        ' The refused save leaves the constructor's description in place.
        Assert.Equal("Test expense", New clsNominal(sCode1).sDescription)
    End Sub

    <Fact>
    Public Sub SystemOrUsedNominalCodeIsNotDeleted()
        ' "760" is refused without this test posting anything to it. sCode1 is refused only after
        ' a journal has been posted to it.
        Assert.False(DataAccess.dbNominalDelete("760"))
        Assert.True(Journal(Date.Today, 10, 10).Save())
        Assert.False(DataAccess.dbNominalDelete(sCode1))
    End Sub

    <Fact>
    Public Sub BudgetIsSavedAndReloaded()
        ' Only some budget fields are set. The reload checks that each one comes back as the same
        ' Double.
        Dim objNominal As New clsNominal(sCode1)
        objNominal.fComparative = 1200
        objNominal.fCurrent = 1500
        objNominal.fMonth1 = 100
        objNominal.fMonth12 = 250.5
        Assert.True(objNominal.SaveBudget())

        Dim objLoaded As New clsNominal(sCode1)
        Assert.Equal(1200.0, objLoaded.fComparative)
        Assert.Equal(1500.0, objLoaded.fCurrent)
        Assert.Equal(100.0, objLoaded.fMonth1)
        Assert.Equal(250.5, objLoaded.fMonth12)
    End Sub

    <Fact>
    Public Sub BalancedJournalIsPostedAndLoaded()
        Dim objJournal As clsJournalTransaction = Journal(Date.Today, 150.25, 150.25)
        ' A second debit of 49.75 on "400" makes the debits 150.25 + 49.75 = 200. The credit is
        ' raised to 200, so the journal still balances.
        objJournal.colDrEntries.Add(New clsJournalEntry("400", "Other", "D", 49.75))
        objJournal.colCrEntries(0).fAmount = 200
        Assert.True(objJournal.Save())

        ' MAX(TransID) on this test's own code finds the journal just saved.
        Dim lTransID As Long = CLng(Scalar("SELECT MAX(TransID) FROM JOURNAL WHERE Code = @p0", sCode1))
        Dim objLoaded As New clsJournalTransaction(lTransID)
        ' The reload keeps two debit lines and one credit line, with a credit total of 200.
        Assert.Equal(2, objLoaded.colDrEntries.Count)
        Assert.Single(objLoaded.colCrEntries)
        Assert.Equal(200.0, objLoaded.fCrTotal)
        Assert.Equal(Date.Today, objLoaded.dTransDate)
        ' The nominal postings of the journal sum to zero; the bank code is credited.
        Assert.Equal(0D, CDec(Scalar("SELECT SUM(Amount) FROM TRANS WHERE TransID = @p0", lTransID)))
        ' Credits are stored as negative amounts, so the 200 credit on sCode2 sums to -200.
        Assert.Equal(-200D, CDec(Scalar("SELECT SUM(Amount) FROM TRANS WHERE TransID = @p0 AND NomCode = @p1", lTransID, sCode2)))
    End Sub

    <Fact>
    Public Sub UnbalancedJournalOrUnknownCodeIsRefused()
        ' A debit of 100 against a credit of 90 is refused.
        Assert.False(Journal(Date.Today, 100, 90).Save())
        Dim objJournal As clsJournalTransaction = Journal(Date.Today, 100, 100)
        ' The journal balances at 100 against 100, but the credit code "Q!Q" has no NOMINAL row,
        ' so the save is refused.
        objJournal.colCrEntries(0).sNominalCode = "Q!Q"
        Assert.False(objJournal.Save())
        ' Neither refused save left a journal on sCode1.
        Assert.Equal(0L, JournalCount())
    End Sub

    <Fact>
    Public Sub OnlyJournalsOfTheCurrentPeriodCanBeEdited()
        Assert.True(Journal(Date.Today, 80, 80).Save())
        Dim lTransID As Long = CLng(Scalar("SELECT MAX(TransID) FROM JOURNAL WHERE Code = @p0", sCode1))
        Dim objJournal As New clsJournalTransaction(lTransID)
        Assert.True(objJournal.CanEdit())
        ' Both sides move from 80 to 95 together, so the edited journal stays balanced.
        objJournal.colDrEntries(0).fAmount = 95
        objJournal.colCrEntries(0).fAmount = 95
        Assert.True(objJournal.SaveEdit())
        Assert.Equal(95D, CDec(Scalar("SELECT Debit FROM JOURNAL WHERE TransID = @p0 AND Code = @p1", lTransID, sCode1)))

        ' A journal dated before the period start is in a closed period.
        Dim dPeriodStart As Date = CDate(Scalar("SELECT STR_TO_DATE(CurrentValue, '%Y-%m-%d') FROM SYSTEMSETTINGS WHERE SettingKey = 'PERIODSTART'"))
        ' A journal dated one day before the period start still saves, but it cannot be edited
        ' afterwards.
        Assert.True(Journal(dPeriodStart.AddDays(-1), 30, 30).Save())
        Dim lOld As Long = CLng(Scalar("SELECT MAX(TransID) FROM JOURNAL WHERE Code = @p0", sCode1))
        Dim objOld As New clsJournalTransaction(lOld)
        Assert.False(objOld.CanEdit())
        ' SaveEdit refuses the edit by itself as well, not only through CanEdit.
        Assert.False(objOld.SaveEdit())
        ' A transaction number that is no journal cannot be edited as one.
        Assert.False(DataAccess.dbJournalCheckCanEdit(0))
    End Sub

    <Fact>
    Public Sub AccrualAndPrepaymentAreAddedEditedAndLoaded()
        ' The form type sets the kind: the accruals type is stored as Type "A" in TRANS and the
        ' prepayments type as "P". Save fills in lTransNo.
        Dim objAccrual As New clsAccrual(frmAccrual.enumFORMTYPE.enumFORMTYPE_ACCRUALS)
        objAccrual.dTransDate = Date.Today
        objAccrual.sRefNo = "ACC1"
        objAccrual.sDetail = "Electricity"
        objAccrual.fAmount = 320
        objAccrual.sNomCode = sCode1
        Assert.True(objAccrual.Save())
        Assert.Equal("A", CStr(Scalar("SELECT Type FROM TRANS WHERE Number = @p0", objAccrual.lTransNo)))

        Dim objLoaded As New clsAccrual(objAccrual.lTransNo)
        Assert.Equal(320.0, objLoaded.fAmount)
        objLoaded.fAmount = 340
        ' The edit from 320 to 340 is confirmed by loading the transaction again by its number.
        Assert.True(objLoaded.SaveEdit())
        Assert.Equal(340.0, New clsAccrual(objAccrual.lTransNo).fAmount)

        Dim objPrepayment As New clsAccrual(frmAccrual.enumFORMTYPE.enumFORMTYPE_PREPAYMENTS)
        objPrepayment.dTransDate = Date.Today
        objPrepayment.fAmount = 600
        objPrepayment.sNomCode = sCode1
        Assert.True(objPrepayment.Save())
        Assert.Equal("P", CStr(Scalar("SELECT Type FROM TRANS WHERE Number = @p0", objPrepayment.lTransNo)))
    End Sub

    <Fact>
    Public Sub RecurringJournalIsDueMonthlyFromItsStartAndApplied()
        Dim objRecurring As New clsRecurringJournalTransaction
        ' The description carries sCode1, so the MAX(ID) lookup finds this test's header.
        objRecurring.sDescription = "Rent " & sCode1
        ' Started two months ago, monthly, five times: three journals are due today.
        objRecurring.dStart = Date.Today.AddMonths(-2)
        objRecurring.iInterval = 1
        objRecurring.iIterations = 5
        objRecurring.colDrEntries.Add(New clsJournalEntry(sCode1, "Rent", "D", 500))
        objRecurring.colCrEntries.Add(New clsJournalEntry(sCode2, "Rent", "C", 500))
        Assert.True(objRecurring.Save())
        Dim lID As Long = CLng(Scalar("SELECT MAX(ID) FROM RECURRINGJOURNALHEADER WHERE Description = @p0", objRecurring.sDescription))

        ' Start two months ago, interval 1 and five iterations give dates of two months ago, one
        ' month ago, today and two dates in the future. The three dates not after today are due.
        Assert.True(DataAccess.dbCalcRecurringJournalsDue())
        Assert.Equal(3L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGJOURNALDUE WHERE RecurringID = @p0", lID)))
        ' Ordered by date, OFFSET 1 skips the first due date (two months ago) and returns the
        ' second, one month ago.
        Assert.Equal(Date.Today.AddMonths(-1), CDate(Scalar("SELECT Date FROM RECURRINGJOURNALDUE WHERE RecurringID = @p0 ORDER BY Date LIMIT 1 OFFSET 1", lID)))

        Assert.True(DataAccess.dbApplyRecurringJournalsDue())
        ' Applying posts the three due entries as three journals on sCode1.
        Assert.Equal(3L, JournalCount())
        ' Once posted they are no longer due.
        Assert.True(DataAccess.dbCalcRecurringJournalsDue())
        ' Recalculating after the apply finds nothing due for this header.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGJOURNALDUE WHERE RecurringID = @p0", lID)))
    End Sub

    <Fact>
    Public Sub CancelledRecurringJournalIsNoLongerDue()
        Dim objRecurring As New clsRecurringJournalTransaction
        objRecurring.sDescription = "Lease " & sCode1
        objRecurring.dStart = Date.Today
        ' Starts today, every three months, four times. As in the monthly test, a run dated today
        ' counts as due until the cancel.
        objRecurring.iInterval = 3
        objRecurring.iIterations = 4
        objRecurring.colDrEntries.Add(New clsJournalEntry(sCode1, "Lease", "D", 75))
        objRecurring.colCrEntries.Add(New clsJournalEntry(sCode2, "Lease", "C", 75))
        Assert.True(objRecurring.Save())
        Dim lID As Long = CLng(Scalar("SELECT MAX(ID) FROM RECURRINGJOURNALHEADER WHERE Description = @p0", objRecurring.sDescription))

        ' After the cancel, no due row and no posted journal appear for the header.
        Assert.True(DataAccess.dbRecurringJournalTransactionCancel(lID))
        Assert.True(DataAccess.dbCalcRecurringJournalsDue())
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM RECURRINGJOURNALDUE WHERE RecurringID = @p0", lID)))
        Assert.Equal(0L, JournalCount())
    End Sub

    <Fact>
    Public Sub NominalCheckFailsWhileAPostingUsesAnUnknownCode()
        ' On the seed the check passes; what other tests left behind is kept as the baseline.
        Dim bBefore As Boolean = DataAccess.dbNominalCheck()
        ' The journal posts to both codes. Renaming sCode2 to "Q!Q" then leaves its posting on a
        ' code NOMINAL no longer holds.
        Assert.True(Journal(Date.Today, 20, 20).Save())
        Exec("UPDATE NOMINAL SET Code = 'Q!Q' WHERE Code = @p0", sCode2)
        Try
            Assert.False(DataAccess.dbNominalCheck())
        Finally
            ' The rename is undone in Finally even when the assert fails, so sCode2 gets its row
            ' back.
            Exec("UPDATE NOMINAL SET Code = @p0 WHERE Code = 'Q!Q'", sCode2)
        End Try
        ' Compared with the earlier result rather than with True, since postings left by other
        ' tests can decide the check.
        Assert.Equal(bBefore, DataAccess.dbNominalCheck())
    End Sub

End Class
