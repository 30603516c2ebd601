Imports RalriTec
Imports Xunit

'Ticked totals: a tick in Lodgements, Reconciliation and Direct Billing moves the totals at once. Mono raises no
'CurrentCellDirtyStateChanged for a check box cell; a click (or the space key) raises CellContentClick, with only
'the cell's edited value toggled.
Public Class TickedTotalsTests

    ''' <summary>
    ''' Controls.Find searches all nested controls; if none has the name, indexing the empty result
    ''' throws, and CType throws on a control of another type.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal sName As String) As T
        Return CType(frm.Controls.Find(sName, True)(0), T)
    End Function

    ' Clicks the check box of a row as the user does: the grid focused, the cell made current, then the grid's
    ' OnCellContentClick, which under Mono toggles the cell's edited value and raises CellContentClick.
    Private Shared Sub Tick(ByVal grd As DataGridView, ByVal iRow As Integer, ByVal sColumn As String)
        grd.Focus()
        grd.CurrentCell = grd.Rows(iRow).Cells(sColumn)
        ' OnCellContentClick is protected, so it is invoked through reflection, given the column
        ' index of the current cell and the row.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grd, {New DataGridViewCellEventArgs(grd.CurrentCell.ColumnIndex, iRow)})
    End Sub

    ''' <summary>
    ''' Goes through the rows in order and returns the first whose column value equals the number,
    ''' or -1 when none does; rows are found by TransNo because the grid's order is not fixed.
    ''' </summary>
    Private Shared Function RowOf(ByVal grd As DataGridView, ByVal sColumn As String, ByVal lNo As Long) As Integer
        For i As Integer = 0 To grd.Rows.Count - 1
            If CLng(grd.Rows(i).Cells(sColumn).Value) = lNo Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub TotalsFollowEachTick()
        ' Only creates a manager when none is set, so one left by an earlier test is kept.
        If General.gobjModuleManager Is Nothing Then General.gobjModuleManager = New clsModuleManager ' set by Main, read by the client/matter box
        ' Upper-cased so the client, matter and bank codes built from it are upper-case.
        Dim sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim sClient As String = "HC" & sKey, sMatter As String = "HM" & sKey, sBank As String = "HB" & sKey
        Exec("INSERT INTO BANK (Code, Description) VALUES (@p0, 'Client bank')", sBank)
        Exec("INSERT INTO CLIENTS (AccountNo, Surname, Forename) VALUES (@p0, 'Walsh', 'Mary')", sClient)
        ' The new bank is put in all four bank columns of the matter, and the reconciliation below
        ' is run for that bank.
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description, Current1, Current2, Deposit1, Deposit2) VALUES (@p0, @p1, 'Sale', @p2, @p2, @p2, @p2)", sClient, sMatter, sBank)

        Dim aReceipts(1) As clsBankAndCashEntry
        For i As Integer = 0 To 1
            ' {25.5, 40}(i) picks the amount by index: 25.5 for the first receipt and 40 for the
            ' second.
            aReceipts(i) = New clsBankAndCashEntry With {.sType = "R", .dTransDate = New Date(2024, 3, 5), .sBankCode = "770", .sRefNo = "CHQ", .fAmount = {25.5, 40}(i), .sDetail = "Receipt", .sPayee = sClient, .sNominalCode = "400"}
            Assert.True(aReceipts(i).Save())
        Next
        Using frm As New frmLodgement
            Dim grd As DataGridView = Find(Of DataGridView)(frm, "grdLodgementItems")
            Dim curTotal As ctlCurrencyBox = Find(Of ctlCurrencyBox)(frm, "curTotalAmount")
            ' Each tick moves the total: ticking 25.5 gives 25.5, ticking 40 as well gives 65.5,
            ' and unticking the first leaves 40.
            Tick(grd, RowOf(grd, "TransNo", aReceipts(0).lTransNo), "Selected")
            Assert.Equal(25.5, curTotal.Value)
            Tick(grd, RowOf(grd, "TransNo", aReceipts(1).lTransNo), "Selected")
            Assert.Equal(65.5, curTotal.Value)
            Tick(grd, RowOf(grd, "TransNo", aReceipts(0).lTransNo), "Selected")
            Assert.Equal(40.0, curTotal.Value)
        End Using

        ' A 500 receipt and a 120 payment on the new client's matter, which the reconciliation
        ' lists for the bank.
        For Each objTran As clsClientTran In {New clsClientTran With {.sType = "R", .fAmountC1 = 500}, New clsClientTran With {.sType = "P", .fAmountC1 = 120}}
            objTran.dTransDate = New Date(2024, 3, 1) : objTran.sRefNo = "REF" : objTran.sClient = sClient : objTran.sMatter = sMatter : objTran.sDetail1 = "Test"
            Assert.True(objTran.Save())
        Next
        Using frm As New Reconciliation(Reconciliation.enumRECONCILIATIONTYPE.CLIENT)
            Dim grd As DataGridView = Find(Of DataGridView)(frm, "grdItems")
            Find(Of ctlLookup)(frm, "lupBankCode").Value = sBank
            grd.Focus() ' leaving the bank box loads its last reconciliation, as a user's Tab does
            Find(Of Button)(frm, "btnShow").PerformClick()
            ' Row 0 holds the 500 receipt and row 1 the 120 payment: 500, then 500 - 120 = 380,
            ' then unticking the receipt leaves -120, with a difference of 120.
            Tick(grd, 0, "colTicked")
            Assert.Equal(500.0, Find(Of ctlCurrencyBox)(frm, "curTickedTotal").Value)
            Tick(grd, 1, "colTicked")
            Assert.Equal(380.0, Find(Of ctlCurrencyBox)(frm, "curTickedTotal").Value)
            Tick(grd, 0, "colTicked")
            Assert.Equal(-120.0, Find(Of ctlCurrencyBox)(frm, "curTickedTotal").Value)
            Assert.Equal(120.0, Find(Of ctlCurrencyBox)(frm, "curDifference").Value)
        End Using

        For Each fAmount As Double In {60.0, 15.0}
            ' Two disbursements of 60 and 15 for the matter; the With block sets the amount from
            ' the loop value.
            Dim objDisb As New clsDisbursement With {.dTransDate = New Date(2024, 4, 1), .sBankCode = "760", .sRefNo = "CHQ1", .sClient = sClient, .sMatter = sMatter, .fAmount = fAmount, .sDisbType = "O", .sVatCode = "S", .sDetail1 = "Search fee"}
            Assert.True(objDisb.Save())
        Next
        Using frm As New frmDirectBillngAdd
            Find(Of ctlLookupClientMatter)(frm, "ctlClientMatter").ClientMatter = sClient & "/" & sMatter
            Dim grd As DataGridView = Find(Of DataGridView)(frm, "grdItems")
            ' Rows 1 and 2 are ticked here, not row 0: ticking 60 gives a net of 60, adding 15
            ' gives 75, and unticking the 60 leaves a total of 15.
            Tick(grd, 1, "colBill")
            Assert.Equal(60.0, Find(Of ctlCurrencyBox)(frm, "curNet").Value)
            Tick(grd, 2, "colBill")
            Assert.Equal(75.0, Find(Of ctlCurrencyBox)(frm, "curNet").Value)
            Tick(grd, 1, "colBill")
            Assert.Equal(15.0, Find(Of ctlCurrencyBox)(frm, "curTotal").Value)
        End Using
    End Sub

End Class
