Imports System.Data.SqlClient
Imports RalriTec
Imports Xunit

'Client > Clients, Client > Ledger Card: clients and matters, their archive status,
'matter transfer, alternative addresses, extra detail fields, matter allocations and the ledger
'card data, through clsClient / clsMatter / clsClientAddress and DataAccess against the database.
Public Class ClientsTests

    ''' <summary>
    ''' Seven upper-case hex characters from a GUID; a one-letter prefix turns the key into this
    ''' test's client code, or a second client's code.
    ''' </summary>
    Private ReadOnly sKey As String
    Private ReadOnly sClient As String

    ' Each test works on a client code of its own.
    Public Sub New()
        ' xUnit builds a new instance for each test, so each test gets a new key.
        sKey = Guid.NewGuid().ToString("N").Substring(0, 7).ToUpper()
        sClient = "K" & sKey
    End Sub

#Region "Helpers"
    ''' <summary>
    ''' Adds a client with fixed details and asserts that Add returned True; the surname can be
    ''' changed so a second client, or a second Add with the same code, can be told apart.
    ''' </summary>
    Private Function AddClient(ByVal sCode As String, Optional ByVal sSurname As String = "Byrne") As clsClient
        Dim objClient As New clsClient
        objClient.sAccountNo = sCode
        objClient.sSurname = sSurname
        objClient.sForename = "Sean"
        objClient.sAddress1 = "1 Main Street"
        objClient.sClientType = "IND"
        objClient.sFeeEarner = "ADM"
        objClient.dTakeOn = New Date(2024, 2, 1)
        Assert.True(objClient.Add())
        Return objClient
    End Function

    ' A matter without a number: spMatterAdd gives it the next one.
    Private Function AddMatter(ByVal sCode As String, Optional ByVal sOurRef As String = Nothing) As clsMatter
        Dim objMatter As New clsMatter
        objMatter.sAccountNo = sCode
        objMatter.sDescription = "Purchase of 2 High Street"
        objMatter.sOurRef = sOurRef
        objMatter.sType = "CONV"
        objMatter.sCurrent1 = "CB1"
        objMatter.dCreate = New Date(2024, 2, 2)
        ' After Add, sMatterNo holds the number that was given, and the tests load, validate,
        ' delete and transfer the matter by it.
        Assert.True(objMatter.Add())
        Return objMatter
    End Function

    ''' <summary>
    ''' Fills the client table for one archive-status letter and counts the rows with this code: 1
    ''' if the code appears under that filter, 0 if not.
    ''' </summary>
    Private Shared Function ClientRows(ByVal sStatus As String, ByVal sCode As String) As Integer
        Dim objTable As New ClientDataSet1.CLIENTSDataTable
        Dim objAdapter As New ClientDataSet1TableAdapters.CLIENTSTableAdapter
        objAdapter.FillByArchivedStatus(objTable, sStatus)
        Return objTable.Select("AccountNo = '" & sCode & "'").Length
    End Function
#End Region

#Region "Clients"
    <Fact>
    Public Sub ClientIsAddedLoadedEditedAndDeleted()
        AddClient(sClient)

        Dim objLoaded As New clsClient
        ' Load returns True when the code exists; the last step relies on it returning False.
        Assert.True(objLoaded.Load(sClient))
        Assert.Equal("Byrne", objLoaded.sSurname)
        Assert.Equal("1 Main Street", objLoaded.sAddress1)
        Assert.Equal(New Date(2024, 2, 1), objLoaded.dTakeOn)

        objLoaded.sSurname = "Byrne-Walsh"
        objLoaded.sPhoneM = "087 1234567"
        Assert.True(objLoaded.Edit())
        Dim objEdited As New clsClient
        objEdited.Load(sClient)
        Assert.Equal("Byrne-Walsh", objEdited.sSurname)
        Assert.Equal("087 1234567", objEdited.sPhoneM)

        Dim sName As String = Nothing
        ' The name comes back through the ByRef argument as forename, a space and the edited
        ' surname.
        Assert.True(DataAccess.dbValidateClient(sClient, sName))
        Assert.Equal("Sean Byrne-Walsh", sName)

        ' A client without matters is deleted, and after that Load finds nothing.
        Assert.True(DataAccess.dbClientDelete(objEdited))
        Assert.False(New clsClient().Load(sClient))
    End Sub

    <Fact>
    Public Sub ClientCodeMustBeUnique()
        ' A code not yet used is reported as unique.
        Assert.True(DataAccess.dbCheckClientCodeUnique(sClient))
        AddClient(sClient)
        Assert.False(DataAccess.dbCheckClientCodeUnique(sClient))

        ' The second Add with the same code fails inside the database with a message saying the
        ' code is already in use, and the first client's surname is left as it was.
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() AddClient(sClient, "Duplicate"))
        Assert.Contains("already in use", ex.Message)
        Dim objLoaded As New clsClient
        objLoaded.Load(sClient)
        Assert.Equal("Byrne", objLoaded.sSurname)
    End Sub

    <Fact>
    Public Sub ClientWithMattersIsNotDeleted()
        Dim objClient As clsClient = AddClient(sClient)
        ' One matter is enough to block the delete.
        AddMatter(sClient)

        ' The refusal comes from the database as an SqlException, and the client still loads
        ' afterwards.
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Sub() DataAccess.dbClientDelete(objClient))
        Assert.Contains("has matters", ex.Message)
        Assert.True(New clsClient().Load(sClient))
        ' The user is shown the database's own text.
        Using objMessages As New Messages
            General.LogError(ex)
            ' Shown holds a single entry, exactly the exception's message.
            Assert.Equal({"The client has matters and cannot be deleted"}, objMessages.Shown)
        End Using
    End Sub

    ' The client list's archive filter: U unarchived, A archived, L all.
    <Fact>
    Public Sub ArchivedClientMovesBetweenTheListFilters()
        AddClient(sClient)
        ' A new client is unarchived, so it appears under U and not under A.
        Assert.Equal(1, ClientRows("U", sClient))
        Assert.Equal(0, ClientRows("A", sClient))

        ' Archiving moves it from U to A, and L lists it either way.
        Assert.True(DataAccess.dbClientSetArchiveStatus(sClient, True))
        Assert.Equal(0, ClientRows("U", sClient))
        Assert.Equal(1, ClientRows("A", sClient))
        Assert.Equal(1, ClientRows("L", sClient))

        Assert.True(DataAccess.dbClientSetArchiveStatus(sClient, False))
        ' Unarchiving puts it back under U.
        Assert.Equal(1, ClientRows("U", sClient))
    End Sub

    ' The client lookup list (frmClient, opened by a client lookup's "..."): each view lists its
    ' clients, and Select hands back the one chosen.
    <Fact>
    Public Sub ClientLookupListShowsEachViewAndHandsBackTheChosenClient()
        Dim sArchived As String = "L" & sKey
        AddClient(sClient)
        ' A second client, archived, so the views differ in what they list.
        AddClient(sArchived, "Kelly")
        Assert.True(DataAccess.dbClientSetArchiveStatus(sArchived, True))
        Using objLookup As New ctlLookupClient, frm As New frmClient
            ' Opened for a lookup, the list starts on a view that leaves out archived clients.
            frm.LoadForLookup(objLookup, "")
            Dim grd As DataGridView = CType(frm.Controls.Find("grdClient", True)(0), DataGridView)
            Dim cbo As ComboBox = CType(frm.Controls.Find("cboView", True)(0), ComboBox)
            ' Listed reads the grid's first column each time it is called, so it always shows what
            ' the latest view loaded.
            Dim Listed As Func(Of List(Of String)) = Function() grd.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
            Assert.Contains(sClient, Listed())
            Assert.DoesNotContain(sArchived, Listed())
            ' Changing cboView reloads the grid: All lists both clients, while Archived drops the
            ' unarchived one.
            cbo.SelectedItem = "All"
            Assert.Contains(sClient, Listed())
            Assert.Contains(sArchived, Listed())
            cbo.SelectedItem = "Archived"
            Assert.DoesNotContain(sClient, Listed())
            ' The archived client's row becomes the current one, and Select writes its code into
            ' objLookup.Client.
            grd.CurrentCell = grd.Rows(Listed().IndexOf(sArchived)).Cells(0)
            CType(frm.Controls.Find("btnSelect", True)(0), Button).PerformClick()
            Assert.Equal(sArchived, objLookup.Client)
        End Using
    End Sub

    <Fact>
    Public Sub AlternativeAddressIsAddedEditedAndDeleted()
        AddClient(sClient)
        Dim objAddress As New clsClientAddress
        objAddress.sAccountNo = sClient
        objAddress.sSurname = "Byrne"
        objAddress.sAddress1 = "Holiday Cottage"
        Assert.True(objAddress.Add())
        ' Add gives the address a positive lID.
        Assert.True(objAddress.lID > 0)

        objAddress.sAddress2 = "Kerry"
        ' Edit writes to the same lID, and a fresh load by that ID shows the new second address
        ' line.
        Assert.True(objAddress.Edit())
        Dim objLoaded As New clsClientAddress(objAddress.lID)
        Assert.Equal(sClient, objLoaded.sAccountNo)
        Assert.Equal("Kerry", objLoaded.sAddress2)

        Assert.True(objLoaded.Delete())
        ' After Delete, a load by the old ID finds nothing, so sAccountNo stays Nothing.
        Assert.Null(New clsClientAddress(objAddress.lID).sAccountNo)

        ' Delete removes the address selected now, though no click put its ID in the box.
        Dim aAddresses As clsClientAddress() = {New clsClientAddress With {.sAccountNo = sClient, .sSurname = "Byrne", .sAddress1 = "Town House"},
                                                New clsClientAddress With {.sAccountNo = sClient, .sSurname = "Byrne", .sAddress1 = "Farm"}}
        For Each objEach As clsClientAddress In aAddresses
            ' Two addresses: one the form may place in the box, and the other to pick.
            Assert.True(objEach.Add())
        Next
        Using objMessages As New Messages
            Using frm As New frmClientAddress
                ' Val turns the box's text into the ID the form put there when it opened, or 0 if
                ' it is blank.
                Dim lBoxed As Long = CLng(Val(frm.Controls.Find("txtSelectedItem", True)(0).Text))
                ' The target is whichever address is not in the box, so the delete can only reach
                ' it through the current row.
                Dim lTarget As Long = If(aAddresses(0).lID = lBoxed, aAddresses(1).lID, aAddresses(0).lID)
                Dim grd As DataGridView = CType(frm.Controls.Find("grdClient", True)(0), DataGridView)
                grd.CurrentCell = grd.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Convert.ToString(r.Cells(0).Value) = CStr(lTarget)).Cells(0)
                CType(frm.Controls.Find("btnDelete", True)(0), Button).PerformClick()
                frm.Hide()
                Assert.Null(New clsClientAddress(lTarget).sAccountNo)
                ' Only the target is gone, and one address remains for the client.
                Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM CLIENTADDRESS WHERE AccountNo = @p0", sClient)))
            End Using
        End Using
    End Sub
#End Region

#Region "Matters"
    <Fact>
    Public Sub MatterIsNumberedLoadedEditedArchivedAndDeleted()
        AddClient(sClient)
        Dim objFirst As clsMatter = AddMatter(sClient)
        Dim objSecond As clsMatter = AddMatter(sClient)
        ' Two adds in a row get consecutive numbers, for example 1041 and then 1042.
        Assert.Equal(CLng(objFirst.sMatterNo) + 1, CLng(objSecond.sMatterNo))

        Dim sOwner As String = Nothing
        ' The lookup finds the matter and returns its owning client through the ByRef sOwner.
        Assert.True(DataAccess.dbValidateMatter(objFirst.sMatterNo, sOwner))
        Assert.Equal(sClient, sOwner)

        Dim objLoaded As New clsMatter
        objLoaded.Load(objFirst.sMatterNo)
        Assert.Equal("Purchase of 2 High Street", objLoaded.sDescription)
        objLoaded.sDescription = "Sale of 2 High Street"
        Assert.True(objLoaded.Edit())
        Dim objEdited As New clsMatter
        objEdited.Load(objFirst.sMatterNo)
        Assert.Equal("Sale of 2 High Street", objEdited.sDescription)

        Assert.True(DataAccess.dbMatterSetArchiveStatus(objFirst.sMatterNo, True))
        ' Archived reads back as the Boolean True.
        Assert.Equal(True, Scalar("SELECT Archived FROM MATTERS WHERE MatterNo = @p0", objFirst.sMatterNo))

        ' The second matter, which has no postings, is deleted and then fails validation.
        Assert.True(DataAccess.dbMatterDelete(objSecond))
        Assert.False(DataAccess.dbValidateMatter(objSecond.sMatterNo, sOwner))
    End Sub

    <Fact>
    Public Sub MatterWithPostingsIsNotDeleted()
        AddClient(sClient)
        Dim objMatter As clsMatter = AddMatter(sClient)
        ' Scalar runs the INSERT; one 10 receipt on the matter's C1 is enough to make the delete
        ' fail in the database.
        Scalar("INSERT INTO CLIENTBANK (Date, AccNo, MatterNo, Amount, CorD, Type) VALUES ('2024-03-01', @p0, @p1, 10, 'C1', 'R')", sClient, objMatter.sMatterNo)

        Assert.Throws(Of SqlException)(Sub() DataAccess.dbMatterDelete(objMatter))
    End Sub

    ' A client code alone stands for the client's matter when the client has only one.
    <Fact>
    Public Sub ClientMatterLookupTakesTheOnlyMatter()
        AddClient(sClient)
        Dim objMatter As clsMatter = AddMatter(sClient)
        Dim sCli As String = sClient, sMat As String = "", sDesc As String = Nothing
        ' sCli and sMat are passed ByRef; with sMat empty, the lookup fills in the client's only
        ' matter.
        Assert.True(DataAccess.dbValidateClientMatter(sCli, sMat, sDesc))
        Assert.Equal(objMatter.sMatterNo, sMat)

        AddMatter(sClient)
        ' sMat is cleared again because the previous call filled it; with two matters the client
        ' code no longer picks one, so validation fails.
        sCli = sClient : sMat = ""
        Assert.False(DataAccess.dbValidateClientMatter(sCli, sMat, sDesc))
    End Sub

    <Fact>
    Public Sub MatterIsTransferredWithItsPostings()
        Dim sOther As String = "L" & sKey
        AddClient(sClient)
        AddClient(sOther, "Kelly")
        Dim objMatter As clsMatter = AddMatter(sClient)
        ' A 250 posting on the matter that the transfer has to carry with it.
        Scalar("INSERT INTO CLIENTBANK (Date, AccNo, MatterNo, Amount, CorD, Type) VALUES ('2024-03-01', @p0, @p1, 250, 'C1', 'R')", sClient, objMatter.sMatterNo)

        ' Only from the client the matter belongs to.
        Assert.Throws(Of SqlException)(Sub() DataAccess.dbMatterTransfer(objMatter.sMatterNo, sOther, sClient))

        ' The arguments are matter, from-client and to-client; with the real owner as the
        ' from-client, the transfer succeeds.
        Assert.True(DataAccess.dbMatterTransfer(objMatter.sMatterNo, sClient, sOther))
        Dim sOwner As String = Nothing
        DataAccess.dbValidateMatter(objMatter.sMatterNo, sOwner)
        Assert.Equal(sOther, sOwner)
        ' Both the matter's owner and its CLIENTBANK posting's AccNo now name the other client.
        Assert.Equal(sOther, Scalar("SELECT AccNo FROM CLIENTBANK WHERE MatterNo = @p0", objMatter.sMatterNo))
    End Sub
#End Region

#Region "Extra details, allocations, ledger card"
    <Fact>
    Public Sub ExtraDetailFieldIsAddedAndRemoved()
        ' The caption carries the key, so this field can be found among those of other tests.
        Dim sCaption As String = "Field " & sKey
        ' Adds a client extra-detail field of type "D" with that caption.
        Assert.True(DataAccess.dbExtraDetailFieldAdd(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT, "D", sCaption))
        Dim objField As clsExtraDetailField = DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT).Find(Function(f) f.sCaption = sCaption)
        Assert.NotNull(objField)
        Assert.Equal("D", objField.sFieldType)
        ' The field's ID falls between 1 and 10.
        Assert.InRange(objField.lID, 1, 10)

        ' After the delete by ID, Find no longer returns the field.
        Assert.True(DataAccess.dbClientExtraDetailFieldDelete(objField.lID))
        Assert.Null(DataAccess.dbGetExtraDetailFields(frmExtraDetailAdd.enumFORMTYPE.enumFORMTYPE_CLIENT).Find(Function(f) f.sCaption = sCaption))
    End Sub

    <Fact>
    Public Sub ReceiptIsAllocatedToTheMattersBillAndReset()
        AddClient(sClient)
        Dim objMatter As clsMatter = AddMatter(sClient)
        ' A 120 bill ("I") and an 80 receipt ("R") on the matter in DEBTORS.
        Scalar("INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, TotalAmount, Type) VALUES ('B1', '2024-03-01', @p0, @p1, 120, 'I'), ('R1', '2024-03-02', @p0, @p1, 80, 'R')", sClient, objMatter.sMatterNo)

        Dim colItems As List(Of clsAllocationItem) = DataAccess.dbLoadMatterAllocations(sClient, objMatter.sMatterNo)
        Assert.Equal(2, colItems.Count)
        Dim objBill As clsAllocationItem = colItems.Find(Function(i) i.psType = "I")
        Dim objReceipt As clsAllocationItem = colItems.Find(Function(i) i.psType = "R")
        ' The bill shows as a debit total and the receipt as a credit total.
        Assert.Equal(120.0, objBill.pfDrTotal)
        Assert.Equal(80.0, objReceipt.pfCrTotal)

        ' IDs and amounts are matched by position, so 80 goes against the bill and all 80 of the
        ' receipt. The receipt then drops out of the list, while the bill, with 40 still
        ' outstanding, stays with 80 allocated.
        Assert.True(DataAccess.dbUpdateMatterAllocations(objBill.plID & ";" & objReceipt.plID, "80;80"))
        colItems = DataAccess.dbLoadMatterAllocations(sClient, objMatter.sMatterNo)
        Assert.Equal(1, colItems.Count)
        Assert.Equal(80.0, colItems(0).pfDrAllocated)

        ' Resetting clears the matter's allocations, so both items are listed again.
        Assert.True(DataAccess.dbResetMatterAllocations(objMatter.sMatterNo))
        Assert.Equal(2, DataAccess.dbLoadMatterAllocations(sClient, objMatter.sMatterNo).Count)
    End Sub

    <Fact>
    Public Sub LedgerCardHoldsTheMattersPostingsWithBalances()
        AddClient(sClient)
        Dim objMatter As clsMatter = AddMatter(sClient)
        ' C1 postings: 500 in on 1 March, 200 out on 5 March and 50 in on 1 May, plus a 120 bill
        ' on 3 March.
        Scalar("INSERT INTO CLIENTBANK (Date, AccNo, MatterNo, Amount, CorD, Type) VALUES ('2024-03-01', @p0, @p1, 500, 'C1', 'R'), ('2024-03-05', @p0, @p1, 200, 'C1', 'P'), ('2024-05-01', @p0, @p1, 50, 'C1', 'R')", sClient, objMatter.sMatterNo)
        Scalar("INSERT INTO DEBTORS (RefNo, Date, AccNo, MatterNo, TotalAmount, Type) VALUES ('B1', '2024-03-03', @p0, @p1, 120, 'I')", sClient, objMatter.sMatterNo)

        ' Up to the as-at date only.
        Dim lSession As Long = DataAccess.dbLedgerCard(sClient, objMatter.sMatterNo, Nothing, New Date(2024, 3, 31), False)
        ' The ledger card writes its lines to RPTLEDGER under the session ID it returns.
        Assert.True(lSession > 0)
        ' Up to 31 March there are three lines: the 500 receipt, the 120 bill and the 200 payment;
        ' the May receipt is left out.
        Assert.Equal(3L, CLng(Scalar("SELECT COUNT(*) FROM RPTLEDGER WHERE SessionID = @p0", lSession)))
        ' Last line: client balance 500 - 200 = 300 and office balance 120.
        Assert.Equal(300D, CDec(Scalar("SELECT ClientBalance FROM RPTLEDGER WHERE SessionID = @p0 ORDER BY LineNo DESC LIMIT 1", lSession)))
        Assert.Equal(120D, CDec(Scalar("SELECT OfficeBalance FROM RPTLEDGER WHERE SessionID = @p0 ORDER BY LineNo DESC LIMIT 1", lSession)))

        ' Client account only, from a date: what came before is one opening balance line.
        lSession = DataAccess.dbClientBankLedger(sClient, objMatter.sMatterNo, New Date(2024, 3, 4).ToString, New Date(2024, 12, 31))
        Assert.True(lSession > 0)
        ' Everything before 4 March, the 500 receipt, becomes one opening credit line.
        Assert.Equal(500D, CDec(Scalar("SELECT ClientCredit FROM RPTLEDGER WHERE SessionID = @p0 AND Detail = 'Opening balance'", lSession)))
        ' Then 200 out and 50 in: 500 - 200 + 50 = 350.
        Assert.Equal(350D, CDec(Scalar("SELECT ClientBalance FROM RPTLEDGER WHERE SessionID = @p0 ORDER BY LineNo DESC LIMIT 1", lSession)))
    End Sub
#End Region

End Class
