Imports RalriTec
Imports Xunit

'Utilities: settings, lookup lists, the period end routine, users, groups and permissions,
'through clsAllSystemSettings, the list item classes, clsStaff, clsUser / clsUserGroup and DataAccess
'against the database.
Public Class UtilitiesTests

    ''' <summary>
    ''' Four upper-case hex characters, set anew for each test instance, from which each test builds
    ''' its own codes.
    ''' </summary>
    Private ReadOnly sKey As String

    ' Each test works on codes of its own.
    Public Sub New()
        sKey = Guid.NewGuid().ToString("N").Substring(0, 4).ToUpper()
    End Sub

#Region "Helpers"
    ''' <summary>
    ''' Turns an empty result into 0 (Nothing, or DBNull as SUM gives over no rows), so asserts
    ''' always compare Decimals.
    ''' </summary>
    Private Shared Function Amount(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Decimal
        Dim o As Object = Scalar(sSQL, aValues)
        Return If(o Is Nothing OrElse IsDBNull(o), 0D, CDec(o))
    End Function
#End Region

#Region "Settings"
    <Fact>
    Public Sub ChangedSettingsAreSavedAndReloaded()
        Dim objSettings As New clsAllSystemSettings
        ' The original values are kept so the Finally can restore them whether or not the asserts
        ' pass.
        Dim sArchive As String = objSettings("ARCHIVEPERIOD").sCurrentValue
        Dim bRemit As Boolean = objSettings("PROMPTSUPPREMIT").BooleanValue
        Try
            objSettings("ARCHIVEPERIOD").NumericValue = 36
            objSettings.Item("PROMPTSUPPREMIT").BooleanValue = Not bRemit
            Assert.True(objSettings.Save())

            Dim objReloaded As New clsAllSystemSettings
            ' The value 36 was written through NumericValue and is read back as the Double 36.0.
            Assert.Equal(36.0, objReloaded("ARCHIVEPERIOD").NumericValue)
            Assert.Equal(Not bRemit, objReloaded("PROMPTSUPPREMIT").BooleanValue)
            ' The program's own settings take the change when they reload.
            General.gobjSystemSettings.LoadAllSettings()
            Assert.Equal(36.0, General.gobjSystemSettings("ARCHIVEPERIOD").NumericValue)
        Finally
            ' The restore goes through a fresh object, the archive period by its original string
            ' so its exact text returns, and then the global settings reload.
            Dim objRestore As New clsAllSystemSettings
            objRestore("ARCHIVEPERIOD").StringValue = sArchive
            objRestore("PROMPTSUPPREMIT").BooleanValue = bRemit
            objRestore.Save()
            General.gobjSystemSettings.LoadAllSettings()
        End Try
    End Sub

    <Fact>
    Public Sub DateSettingWrittenByTheProgramIsReadBack()
        Dim objSettings As New clsAllSystemSettings
        ' The date is moved by one day and then put back, without a Try, so a failed assert leaves
        ' it moved.
        Dim dStart As Date = objSettings("PERIODSTART").DateValue
        ' The program writes a date in its short date form; it comes back as the same date.
        objSettings("PERIODSTART").DateValue = dStart.AddDays(1)
        Assert.True(objSettings.Save())
        objSettings = New clsAllSystemSettings
        Assert.Equal(dStart.AddDays(1), objSettings("PERIODSTART").DateValue)
        objSettings("PERIODSTART").DateValue = dStart
        Assert.True(objSettings.Save())
        ' A third fresh object reads the restored date straight from the database.
        Assert.Equal(dStart, New clsAllSystemSettings().Item("PERIODSTART").DateValue)
    End Sub
#End Region

#Region "Lookup lists"
    ' Every list the lookup form edits by table name; work types (WORKTYPE) also carry P or N.
    <Theory>
    <InlineData("CLIENTTYPE")>
    <InlineData("MATTERTYPE")>
    <InlineData("MATTERSUBTYPES")>
    <InlineData("DEPARTMENT")>
    <InlineData("OUTLAYANAL")>
    <InlineData("THIRDPARTY")>
    <InlineData("BANK")>
    <InlineData("POSTDETAIL")>
    <InlineData("CBCATEGORY")>
    <InlineData("WORKTYPE")>
    Public Sub ListItemIsAddedEditedAndDeletedInItsTable(ByVal sTable As String)
        ' The code is "Z" plus two characters of the key, three characters in all.
        Dim sCode As String = "Z" & sKey.Substring(0, 2)
        Dim objItem As clsListItem
        If sTable = "WORKTYPE" Then
            ' Work types are built through clsWorkType with the P flag, but they are read back
            ' through a plain clsListItem like the other lists.
            objItem = New clsWorkType(sCode, "Test entry", "P")
        Else
            objItem = New clsListItem(sTable, sCode, "Test entry")
        End If

        Assert.True(objItem.Save())
        Assert.False(objItem.Save())                                ' the code is taken
        Assert.Equal("Test entry", New clsListItem(sTable, sCode).Description)

        objItem.Description = "Test entry edited"
        Assert.True(objItem.SaveEdit())
        Assert.Equal("Test entry edited", New clsListItem(sTable, sCode).Description)

        Assert.True(objItem.Delete())
        ' After Delete, loading the code finds no row, so Description is Nothing.
        Assert.Null(New clsListItem(sTable, sCode).Description)
    End Sub

    <Fact>
    Public Sub ListItemWithoutCodeOrOfAnUnknownListIsRefused()
        Assert.False(New clsClientType("", "No code").Save())
        Assert.False(New clsClientType("  ", "Blank code").Save())
        Assert.False(New clsListItem("USERS", "Z" & sKey.Substring(0, 2), "Not a list").Save())
        ' Empty and whitespace codes are both refused; USERS is not a list table, and no
        ' blank-code row is left in CLIENTTYPE.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTTYPE WHERE TRIM(Code) = ''")))
    End Sub

    ' Currencies have their own panel on the lookup form: its Update saves the currency added, then the
    ' edit, and locks the panel again.
    <Fact>
    Public Sub CurrencyIsAddedAndEditedThroughTheLookupForm()
        Dim sCode As String = "Z" & sKey.Substring(0, 2)
        Using frm As New frmLookup
            ' The form is shown first so its Load has run before the lookup group is set.
            frm.Show()
            frm.LookupGroup = ctlLookup.enumLookupGroup.LOOKUPGROUP_CURRENCY
            Dim fnControl As Func(Of String, Control) = Function(sName) frm.Controls.Find(sName, True)(0)
            Try
                CType(fnControl("btnAdd"), Button).PerformClick()
                fnControl("txtCurrencyCode").Text = sCode
                fnControl("txtCurrencyDescription").Text = "Test Currency"
                CType(fnControl("btnCurrencyUpdate"), Button).PerformClick()
                Assert.Equal("Test Currency", Scalar("SELECT Description FROM CURRENCY WHERE Code = @p0", sCode))
                Assert.False(fnControl("pnlCurrency").Enabled)

                Dim grd As DataGridView = CType(fnControl("grdItems"), DataGridView)
                ' The row is found by its code in column 0 and made current, so Edit opens that
                ' currency.
                grd.CurrentCell = grd.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = sCode).Cells(0)
                CType(fnControl("btnEdit"), Button).PerformClick()
                fnControl("txtCurrencyDescription").Text = "Test Currency Edited"
                CType(fnControl("btnCurrencyUpdate"), Button).PerformClick()
                Assert.Equal("Test Currency Edited", Scalar("SELECT Description FROM CURRENCY WHERE Code = @p0", sCode))
                ' Column 1 of the reloaded grid shows the edited description.
                Assert.Contains(grd.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(1).Value) = "Test Currency Edited")
                Assert.False(fnControl("pnlCurrency").Enabled)
            Finally
                ' The currency row is deleted in Finally, so a failed assert leaves no test
                ' currency behind.
                Exec("DELETE FROM CURRENCY WHERE Code = @p0", sCode)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StaffMemberIsSavedWithRatesAndEdited()
        ' "S" plus three key characters gives a four-character staff code.
        Dim sCode As String = "S" & sKey.Substring(0, 3)
        ' The arguments in order map to the values read back below: name, Rate1 150, Rate2 120.5,
        ' Cost 60 and WorkCode "ATT".
        Assert.True(New clsStaff(sCode, "Mary Jones", 150, 120.5, 60, "ATT", "", "Partner").Save())

        Dim objStaff As New clsStaff(sCode)
        Assert.Equal("Mary Jones", objStaff.Name)
        Assert.Equal(150.0, objStaff.Rate1)
        Assert.Equal(120.5, objStaff.Rate2)
        Assert.Equal(60.0, objStaff.Cost)
        Assert.Equal("ATT", objStaff.WorkCode)

        objStaff.Rate1 = 175
        objStaff.Name = "Mary Jones-Byrne"
        Assert.True(objStaff.SaveEdit())
        Assert.Equal(175.0, New clsStaff(sCode).Rate1)
        ' The fee earner lists show the name.
        Assert.Equal("Mary Jones-Byrne", New clsListItem("STAFF", sCode).Description)

        ' The staff row is deleted through a plain clsListItem that names the STAFF table and the
        ' code.
        Dim objDelete As New clsListItem
        objDelete.Tablename = "STAFF"
        objDelete.Code = sCode
        Assert.True(objDelete.Delete())
    End Sub
#End Region

#Region "Period end"
    ' The routines clear what is dated up to the day; these postings are dated in 1999, before
    ' anything the other tests post.
    Private ReadOnly dAsAt As New Date(1999, 12, 31)

    <Fact>
    Public Sub PeriodEndNominalBringsBalancesForwardAndClosesIncomeAndExpenditure()
        ' Nominal codes are three characters: four that no earlier run left behind.
        Dim sSuffix As String
        ' Loops until none of the four codes, built from a two-character hex suffix (256 choices),
        ' is already in NOMINAL.
        Do
            sSuffix = Guid.NewGuid().ToString("N").Substring(0, 2).ToUpper()
        Loop Until CLng(Scalar("SELECT COUNT(*) FROM NOMINAL WHERE Code IN (@p0, @p1, @p2, @p3)", "B" & sSuffix, "F" & sSuffix, "R" & sSuffix, "I" & sSuffix)) = 0
        Dim sBank As String = "B" & sSuffix
        Dim sFees As String = "F" & sSuffix
        Dim sRent As String = "R" & sSuffix
        Dim sIandE As String = "I" & sSuffix
        Exec("INSERT INTO NOMINAL (Code, Description, Category, IsSystem) VALUES (@p0, 'Bank', 'ASSET', 0), (@p1, 'Fees', 'INC', 0), (@p2, 'Rent', 'EXP', 0), (@p3, 'I and E', 'CAP', 0)", sBank, sFees, sRent, sIandE)
        ' Fees 500 received into the bank, rent 200 paid from it; one posting after the date.
        Exec("INSERT INTO TRANS (Date, RefNo, Detail, Amount, LogCode, NomCode, Type) VALUES " &
             "('1999-06-01', 'F1', 'Fees', 500, @p1, @p0, 'N'), ('1999-06-01', 'F1', 'Fees', -500, @p0, @p1, 'N'), " &
             "('1999-07-01', 'R1', 'Rent', 200, @p0, @p2, 'N'), ('1999-07-01', 'R1', 'Rent', -200, @p2, @p0, 'N'), " &
             "('2000-01-05', 'R2', 'Rent', 50, @p0, @p2, 'N'), ('2000-01-05', 'R2', 'Rent', -50, @p2, @p0, 'N')", sBank, sFees, sRent)

        Assert.True(DataAccess.dbPeriodEndClearNominal(dAsAt, sIandE))

        ' Up to the date: one opening posting per code with a balance.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM TRANS WHERE NomCode = @p0 AND Date <= '1999-12-31'", sBank)))
        ' Bank up to the date: +500 fees less 200 rent is 300, brought forward as one posting.
        Assert.Equal(300D, Amount("SELECT SUM(Amount) FROM TRANS WHERE NomCode = @p0 AND Date <= '1999-12-31'", sBank))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM TRANS WHERE NomCode IN (@p0, @p1) AND Date <= '1999-12-31'", sFees, sRent)))
        ' Income 500 less expenditure 200: a credit of 300 to the I and E appropriation code.
        Assert.Equal(-300D, Amount("SELECT SUM(Amount) FROM TRANS WHERE NomCode = @p0", sIandE))
        Assert.Equal("Balance b/f", CStr(Scalar("SELECT Detail FROM TRANS WHERE NomCode = @p0", sIandE)))
        ' What comes after the date stays.
        Assert.Equal(50D, Amount("SELECT SUM(Amount) FROM TRANS WHERE NomCode = @p0 AND Date > '1999-12-31'", sRent))
        ' The 2000 rent posting of -50 on the bank stays: 300 - 50 = 250.
        Assert.Equal(250D, Amount("SELECT SUM(Amount) FROM TRANS WHERE NomCode = @p0", sBank))
    End Sub

    <Fact>
    Public Sub PeriodEndClientBringsEachAccountToOneOpeningEntry()
        Dim sClient As String = "P" & sKey
        Dim sOther As String = "Q" & sKey
        Exec("INSERT INTO CLIENTBANK (Date, RefNo, AccNo, MatterNo, Bank, Amount, Detail, CorD, Type, Cancelled) VALUES " &
             "('1999-03-01', 'L1', @p0, '1', 'CB1', 1000, 'Lodged', 'C1', 'R', 0), " &
             "('1999-04-01', 'C1', @p0, '1', 'CB1', 250, 'Paid', 'C1', 'P', 0), " &
             "('1999-05-01', 'C2', @p0, '1', 'CB1', 999, 'Cancelled', 'C1', 'P', 1), " &
             "('2000-02-01', 'C3', @p0, '1', 'CB1', 100, 'Later', 'C1', 'P', 0), " &
             "('1999-03-01', 'L2', @p1, '1', 'CB1', 70, 'Other client', 'C1', 'R', 0)", sClient, sOther)

        ' The routine is given one client's account, so only that account is cleared.
        Assert.True(DataAccess.dbPeriodEndClearClient(sClient, dAsAt))

        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTBANK WHERE AccNo = @p0 AND Date <= '1999-12-31'", sClient)))
        Assert.Equal("R", CStr(Scalar("SELECT Type FROM CLIENTBANK WHERE AccNo = @p0 AND Date <= '1999-12-31'", sClient)))
        ' Lodged 1000 less paid 250 is 750; the cancelled 999 is not counted, and the opening
        ' entry is a receipt, type R.
        Assert.Equal(750D, Amount("SELECT Amount FROM CLIENTBANK WHERE AccNo = @p0 AND Date <= '1999-12-31'", sClient))
        ' The 2000 payment of 100 is after the date and stays as it was.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTBANK WHERE AccNo = @p0 AND Date > '1999-12-31'", sClient)))
        ' Another client is left alone when one is named.
        Assert.Equal("L2", CStr(Scalar("SELECT RefNo FROM CLIENTBANK WHERE AccNo = @p0", sOther)))
    End Sub

    <Fact>
    Public Sub PeriodEndOfficeAndPurchasesClearSettledItemsOnly()
        Dim sClient As String = "O" & sKey
        Dim sSupplier As String = "U" & sKey
        ' A bill paid in full, an unbilled disbursement, a billed one; a paid supplier invoice and an unpaid one.
        Exec("INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, Amount, TotalAmount, Type, Allocated) VALUES " &
             "('B1', '1999-02-01', @p0, '1', 400, 400, 'I', 400), ('R1', '1999-03-01', @p0, '1', 400, 400, 'R', 400)", sClient)
        Exec("INSERT INTO DISBURSEMENTS (RefNo, Date, AccNo, MatterNo, Amount, TotalAmount, Billed) VALUES " &
             "('D1', '1999-02-01', @p0, '1', 80, 80, 0), ('D2', '1999-02-02', @p0, '1', 30, 30, 1)", sClient)
        Exec("INSERT INTO PURCHASES (RefNo, Date, SuppCode, Amount, TotAmt, Type, Paid, Allocate) VALUES " &
             "('I1', '1999-02-01', @p0, 100, 100, 'I', 1, 100), ('P1', '1999-03-01', @p0, 100, 100, 'P', 0, 100), " &
             "('I2', '1999-04-01', @p0, 60, 60, 'I', 0, 0)", sSupplier)

        Assert.True(DataAccess.dbPeriodEndClearOffice(dAsAt))
        Assert.True(DataAccess.dbPeriodEndClearPurchases(dAsAt))

        ' Office: the settled bill and receipt and the billed disbursement go; the matter keeps its
        ' balance (the billed disbursement, 30 debit) as an opening item read as a credit of -30.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM DEBTORS WHERE AccNo = @p0 AND Type IN ('I', 'R')", sClient)))
        Assert.Equal("D1", CStr(Scalar("SELECT RefNo FROM DISBURSEMENTS WHERE AccNo = @p0", sClient)))
        ' Bill B1 is settled by R1 (400 allocated), so both go; billed D2 goes, unbilled D1 stays,
        ' and D2's 30 returns as a B opening item of -30.
        Assert.Equal(-30D, Amount("SELECT TotalAmount FROM DEBTORS WHERE AccNo = @p0 AND Type = 'B'", sClient))
        ' Purchases: the paid invoice and its payment go, the unpaid invoice stays.
        Assert.Equal("I2", CStr(Scalar("SELECT RefNo FROM PURCHASES WHERE SuppCode = @p0 AND Type IN ('I', 'P')", sSupplier)))
        ' I1, paid, and P1, fully allocated, go; I2, unpaid, stays, and no B opening item is
        ' written for the supplier.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM PURCHASES WHERE SuppCode = @p0 AND Type = 'B'", sSupplier)))
    End Sub

    <Fact>
    Public Sub PeriodEndThirdPartyTakesEntriesOutOfTheReturn()
        Dim sClient As String = "T" & sKey
        ' Both entries are in the return; only X1 is dated on or before the date.
        Exec("INSERT INTO CLIENTBANK (Date, RefNo, AccNo, MatterNo, Amount, CorD, Type, IncludeInReturn, TPRFlag) VALUES " &
             "('1999-03-01', 'X1', @p0, '1', 10, 'C1', 'R', 1, 'Y'), ('2000-03-01', 'X2', @p0, '1', 10, 'C1', 'R', 1, 'Y')", sClient)

        Assert.True(DataAccess.dbPeriodEndClearThirdParty(dAsAt))

        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTBANK WHERE AccNo = @p0 AND IncludeInReturn = 1 AND Date <= '1999-12-31'", sClient)))
        ' X2, dated 2000, is still in the return.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTBANK WHERE AccNo = @p0 AND IncludeInReturn = 1", sClient)))
    End Sub
#End Region

#Region "Users and permissions"
    <Fact>
    Public Sub GroupAndUserAreAddedGivenAPasswordAndDeleted()
        Dim sGroup As String = "Group " & sKey
        ' The new group's ID is then read back by its name for the user below.
        Assert.True(New clsUserGroup(sGroup).SaveNew())
        Dim lGroupID As Long = CLng(Scalar("SELECT ID FROM USERGROUPS WHERE GroupName = @p0", sGroup))

        Dim sUser As String = "U" & sKey
        ' The fourth argument, True, is read back below as bBrowser.
        Assert.True(New clsUser(sUser, lGroupID, "Una Test", True).SaveNew())
        ' A second user with the same ID is refused.
        Assert.False(New clsUser(sUser, lGroupID, "Same ID", False).SaveNew())
        ' A group with users is kept.
        Assert.False(New clsUserGroup(lGroupID).Delete())

        Dim objUser As New clsUser(sUser)
        Assert.Equal("Una Test", objUser.sName)
        Assert.True(objUser.bBrowser)
        Assert.Equal(lGroupID, CLng(Scalar("SELECT GroupID FROM USERS WHERE UserId = @p0", sUser)))
        objUser.sPassword = "s3cret"
        Assert.True(DataAccess.dbUserSetPassword(objUser))
        Assert.True(DataAccess.dbValidateLogin(sUser, "s3cret"))
        ' Checking the lower-cased user ID as a password shows that only the set password passes.
        Assert.False(DataAccess.dbValidateLogin(sUser, sUser.ToLower))

        Assert.True(objUser.Delete())
        ' Once its user is deleted, the group can be deleted too.
        Assert.True(New clsUserGroup(lGroupID).Delete())
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM USERGROUPS WHERE ID = @p0", lGroupID)))
    End Sub

    <Fact>
    Public Sub PermissionsSavedBecomeTheUsersPermissionString()
        Dim sUser As String = "V" & sKey
        ' The user goes into group ID 1 and is deleted in Finally.
        Assert.True(New clsUser(sUser, 1L, "Perm Test", False).SaveNew())
        Try
            ' Permission IDs are looked up by name, because dbSetPermissions takes IDs, not tags.
            Dim sClients As String = CStr(Scalar("SELECT ID FROM PERMISSIONS WHERE PermissionName = '_CLIENTS_'"))
            Dim sMenu As String = CStr(Scalar("SELECT ID FROM PERMISSIONS WHERE PermissionName = '_MMCLIENTS_'"))
            ' The ";"-list of ticked nodes (their IDs) that frmUserPermissions saves.
            Assert.True(DataAccess.dbSetPermissions(sUser, sMenu & ";" & sClients))

            Dim objUser As New clsUser(sUser)
            ' ctlPermissions shows a menu item when this text contains its Tag.
            Assert.Contains("_MMCLIENTS_", objUser.sPermissions)
            Assert.Contains("_CLIENTS_", objUser.sPermissions)
            Assert.DoesNotContain("_MMREPORTS_", objUser.sPermissions)

            ' An empty list clears the permissions, so sPermissions reads as "".
            Assert.True(DataAccess.dbSetPermissions(sUser, ""))
            Assert.Equal("", New clsUser(sUser).sPermissions)
        Finally
            ' Call lets the statement begin with New; the user is deleted whether or not the
            ' asserts passed.
            Call New clsUser(sUser).Delete()
        End Try
    End Sub

    <Fact>
    Public Sub SeededUserHasEveryMenuPermission()
        Dim objUser As New clsUser("admin")
        For Each sTag As String In {"_MMCLIENTS_", "_MMACCOUNTS_", "_MMREPORTS_", "_MMUTILITIES_", "_MMHELP_", "_CLIENTS_", "_DISBURSEMENTS_"}
            Assert.Contains(sTag, objUser.sPermissions)
        Next
    End Sub

    <Fact>
    Public Sub AddUserIsRefusedByTheDemoLicence()
        ' The demo licence the program starts allows no users beyond those there.
        Dim objDemo As New clsLicence
        ' A licence issued today and running 30 days, set as the global licence that frmUsers
        ' checks.
        objDemo.dIssue = Today
        objDemo.dExpiry = Today.AddDays(30)
        General.gobjLicence = objDemo
        ' The user count before the click, compared after it to show that no user was added.
        Dim lUsers As Long = DataAccess.dbGetUserCount(False)

        Using objMessages As New Messages
            Using frm As New frmUsers
                CType(frm.Controls.Find("btnUserAdd", True)(0), Button).PerformClick()
                ' DoEvents runs any pending window messages before the form is hidden and
                ' disposed.
                Application.DoEvents()
                frm.Hide()
            End Using
            ' Exactly one message, the licence refusal, is shown.
            Assert.Equal({"Your current licence does not permit any more users.  If you require more users, please contact Pribetia Software"}, objMessages.Shown)
        End Using
        Assert.Equal(lUsers, DataAccess.dbGetUserCount(False))
    End Sub
#End Region

End Class
