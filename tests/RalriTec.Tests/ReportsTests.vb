Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports RalriTec
Imports Xunit

'Reports: the report catalog, the pre-processing of each report family through
'DataAccess.dbReportPrep (spReportPP*) and the ledger cards, read back through the report files
'(003_RalriTec/reports) the way frmReport reads them: the tables at the report logon, the parameter
'values set, the rows exported. Postings go through the program's own classes, dated in 2001 so that
'no other test's postings fall in the periods these reports cover.
Public Class ReportsTests

    Private ReadOnly sClient As String
    Private ReadOnly sMatter As String

    Public Sub New()
        Dim sKey As String = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        sClient = "R" & sKey
        sMatter = "M" & sKey
        Exec("INSERT INTO CLIENTS (AccountNo, Surname, Forename, FeeEarner) VALUES (@p0, 'Walsh', 'Mary', 'ADM')", sClient)
        Exec("INSERT INTO MATTERS (AccountNo, MatterNo, Description, Staff, Current1) VALUES (@p0, @p1, 'Probate', 'ADM', 'CB1')", sClient, sMatter)
    End Sub

#Region "Helpers"
    Private Function Bill(ByVal dDate As Date, ByVal fFees As Double) As clsDirectBillingTransaction
        Dim objBill As New clsDirectBillingTransaction
        objBill.dTransDate = dDate
        objBill.sClient = sClient
        objBill.sMatter = sMatter
        objBill.sDetail1 = "Professional services"
        objBill.sAnalysisCode = "100"
        objBill.colDirectBillingItems.Add(New clsDirectBillingItem(True, dDate, "Fees", "F", fFees, fFees, "S", Math.Round(fFees * 0.23, 2), fFees + Math.Round(fFees * 0.23, 2)))
        objBill.fAmount = fFees
        Assert.True(objBill.Save())
        Return objBill
    End Function

    Private Function CashReceived(ByVal dDate As Date, ByVal fAmount As Double) As clsCashReceived
        Dim objCash As New clsCashReceived
        objCash.dTransDate = dDate
        objCash.sRefNo = "RCPT"
        objCash.sClient = sClient
        objCash.sMatter = sMatter
        objCash.fAmount = fAmount
        objCash.sDetail1 = "Payment on account"
        Assert.True(objCash.Save())
        Return objCash
    End Function

    Private Function ClientMoney(ByVal dDate As Date, ByVal sType As String, ByVal fAmount As Double) As clsClientTran
        Dim objTran As New clsClientTran
        objTran.dTransDate = dDate
        objTran.sType = sType
        objTran.sRefNo = "CL" & sType
        objTran.sClient = sClient
        objTran.sMatter = sMatter
        objTran.sDetail1 = IIf(sType = "R", "Funds lodged", "Paid out")
        objTran.fAmountC1 = fAmount
        Assert.True(objTran.Save())
        Return objTran
    End Function

    Private Function Prep(ByVal iPreProcess As frmReports.enumREPORTPREPROCESS, ByVal dFrom As Date, ByVal dTo As Date) As clsReportParameters
        Dim objParams As New clsReportParameters
        objParams.iPreProcess = iPreProcess
        objParams.dFrom = dFrom
        objParams.dTo = dTo
        Return objParams
    End Function

    ' A report file as installed beside the program (reports\), else as shipped in 003_RalriTec\reports.
    Private Shared Function ReportFile(ByVal sName As String) As String
        Dim sDir As String = AppDomain.CurrentDomain.BaseDirectory
        If File.Exists(Path.Combine(sDir, "reports", sName & ".rpt")) Then Return Path.Combine(sDir, "reports", sName & ".rpt")
        Do Until sDir Is Nothing OrElse Directory.Exists(Path.Combine(sDir, "003_RalriTec", "reports"))
            sDir = Path.GetDirectoryName(sDir.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return Path.Combine(If(sDir, ""), "003_RalriTec", "reports", sName & ".rpt")
    End Function

    ' The rows a report file shows (caption -> text), read as frmReport reads them: every table at the
    ' report logon of the settings, the given parameter values (a Date() pair is a range), the rows
    ' exported as Excel data.
    Private Shared Function Rows(ByVal sReport As String, ByVal ParamArray aParams() As Object) As List(Of Dictionary(Of String, String))
        DataAccess.OpenDBConn().Close()
        Dim objDoc As New ReportDocument
        objDoc.Load(ReportFile(sReport))
        Dim objConn As New ConnectionInfo With {.ServerName = General.gobjConfigSettings.sReportServer,
            .DatabaseName = General.gobjConfigSettings.sReportDatabase, .UserID = General.gobjConfigSettings.sReportUserID,
            .Password = General.gobjConfigSettings.sReportPassword}
        For Each objTable As Table In objDoc.Database.Tables
            Dim objLogOn As TableLogOnInfo = objTable.LogOnInfo
            objLogOn.ConnectionInfo = objConn
            objTable.ApplyLogOnInfo(objLogOn)
            objTable.Location = objConn.DatabaseName & ".dbo." & objTable.Location
        Next
        For i As Integer = 0 To aParams.Length - 1 Step 2
            Dim objValues As ParameterValues = objDoc.DataDefinition.ParameterFields(CStr(aParams(i))).CurrentValues
            If TypeOf aParams(i + 1) Is Object() Then
                Dim aRange() As Object = aParams(i + 1)
                objValues.Add(New ParameterRangeValue With {.StartValue = aRange(0), .EndValue = aRange(1)})
            Else
                objValues.Add(New ParameterDiscreteValue With {.Value = aParams(i + 1)})
            End If
            objDoc.DataDefinition.ParameterFields(CStr(aParams(i))).ApplyCurrentValues(objValues)
        Next
        Dim sFile As String = Path.GetTempFileName()
        Dim objOptions As New ExportOptions With {.ExportDestinationType = ExportDestinationType.DiskFile,
            .ExportDestinationOptions = New DiskFileDestinationOptions With {.DiskFileName = sFile},
            .ExportFormatType = ExportFormatType.ExcelRecord, .ExportFormatOptions = New ExcelFormatOptions With {.ExcelTabHasColumnHeadings = True}}
        objDoc.Export(objOptions)
        Dim aLines() As String = File.ReadAllLines(sFile)
        File.Delete(sFile)
        Dim aCaptions() As String = aLines(0).Split(vbTab)
        Dim colRows As New List(Of Dictionary(Of String, String))
        For Each sLine As String In aLines.Skip(1)
            Dim aCells() As String = sLine.Split(vbTab)
            Dim objRow As New Dictionary(Of String, String)
            For c As Integer = 0 To aCaptions.Length - 1
                objRow(aCaptions(c)) = aCells(c)
            Next
            colRows.Add(objRow)
        Next
        Return colRows
    End Function

    Private Shared Function Num(ByVal sText As String) As Decimal
        Return If(sText = "", 0D, Decimal.Parse(sText, Globalization.NumberStyles.Number))
    End Function

    Private Shared Function Range(ByVal dFrom As Date, ByVal dTo As Date) As Object()
        Return New Object() {dFrom.ToString, dTo.ToString}
    End Function
#End Region

#Region "Catalog"
    'J32 Reports: the tree lists the groups of the menus, and every report the list forms open by id
    'loads with a report file that exists.
    <Fact>
    Public Sub ReportTreeAndEveryIdTheFormsOpenHaveTheirFiles()
        Dim tvw As New TreeView
        Assert.True(DataAccess.dbGetReports(tvw))
        Dim colGroups As List(Of String) = tvw.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToList()
        Assert.Contains("Nominal Ledger", colGroups)
        Assert.Contains("Office Account", colGroups)
        Assert.True(tvw.Nodes.Cast(Of TreeNode).All(Function(n) n.Nodes.Count > 0))

        For Each lID As Long In New Long() {27, 35, 36, 45, 51, 52, 54, 57, 60, 118, 119, 120, 122, 131, 132, 143}
            Dim objParams As New clsReportParameters(lID)
            Assert.False(String.IsNullOrEmpty(objParams.sReportFileName), "report " & lID)
            Assert.True(File.Exists(ReportFile(objParams.sReportFileName)), objParams.sReportFileName)
        Next
        Dim objTB As New clsReportParameters(54)
        Assert.Equal(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_TRIALBALANCE, objTB.iPreProcess)
        Assert.True(objTB.bShowDateRange)
    End Sub
#End Region

#Region "Report families"
    'Nominal ledger: a bill and cash received posted on one day add their double entry to the trial
    'balance of that day, which balances (fees and VAT on the credit side, debtors and cash debit).
    <Fact>
    Public Sub TrialBalanceOfTheDayBalances()
        Dim dDay As New Date(2001, 2, 10)
        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_TRIALBALANCE, dDay, dDay)
        Dim Balance = Function(colReport As List(Of Dictionary(Of String, String)), sCode As String) _
            colReport.Where(Function(r) r("Code") = sCode).Sum(Function(r) Num(r("Debit")) - Num(r("Credit")))
        Assert.True(DataAccess.dbReportPrep(objParams))
        Dim colBefore = Rows("trialbalance", "DateRange", Range(dDay, dDay))

        Bill(dDay, 400)
        CashReceived(dDay, 200)
        Assert.True(DataAccess.dbReportPrep(objParams))
        Dim colRows = Rows("trialbalance", "DateRange", Range(dDay, dDay))
        Assert.Equal(-400D, Balance(colRows, "100") - Balance(colBefore, "100"))
        Assert.Equal(-92D, Balance(colRows, "720") - Balance(colBefore, "720"))
        Assert.Equal(292D, Balance(colRows, "700") - Balance(colBefore, "700"))
        Assert.Equal(200D, Balance(colRows, "770") - Balance(colBefore, "770"))
        Assert.Equal(colRows.Sum(Function(r) Num(r("Debit"))), colRows.Sum(Function(r) Num(r("Credit"))))
    End Sub

    'The balance sheet at the end of that period balances: assets equal liabilities and capital,
    'the income and expenditure to date included.
    <Fact>
    Public Sub BalanceSheetBalances()
        Bill(New Date(2001, 2, 12), 1000)
        CashReceived(New Date(2001, 2, 13), 500)
        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_BALANCESHEET, New Date(1900, 1, 1), New Date(2001, 2, 28))
        Assert.True(DataAccess.dbReportPrep(objParams))

        Dim colRows = Rows("balancesheet", "DateRange", Range(objParams.dFrom, objParams.dTo))
        Dim fAssets As Decimal = colRows.Where(Function(r) r("Section").StartsWith("1")).Sum(Function(r) Num(r("Balance")))
        Dim fOthers As Decimal = colRows.Where(Function(r) Not r("Section").StartsWith("1")).Sum(Function(r) Num(r("Balance")))
        Assert.True(fAssets >= 1230D)
        Assert.Equal(fAssets, fOthers)
    End Sub

    'Aged debtors: what is left of a bill after a part payment falls in the band of its age at the
    'as-at date (73 days: 61-90), in the summary and the detailed report.
    <Fact>
    Public Sub AgedDebtorsPutTheBillInItsBand()
        Dim objBill = Bill(New Date(2001, 1, 1), 1000)
        Dim objCash = CashReceived(New Date(2001, 1, 20), 230)
        Assert.True(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 230, objBill.lTransNo.ToString, "230"))

        For Each e In {frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSSUMMARY, frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSDETAILED}
            Dim objParams = Prep(e, New Date(1900, 1, 1), New Date(2001, 3, 15))
            objParams.sFromRef = sClient
            objParams.sToRef = sClient
            Assert.True(DataAccess.dbReportPrep(objParams))
            Dim sFile As String = IIf(e = frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSSUMMARY, "ageddebtorssummary", "ageddebtorsdetailed")
            Dim objRow = Rows(sFile, "DateRange", Range(objParams.dFrom, objParams.dTo)).Single(Function(r) r("Client") = sClient)
            Assert.Equal(1000D, Num(objRow("Outstanding")))
            Assert.Equal(1000D, Num(objRow("61-90 days")))
            Assert.Equal(0D, Num(objRow("0-30 days")) + Num(objRow("31-60 days")) + Num(objRow("Over 90 days")))
        Next
    End Sub

    'Client balances: receipts less payments of client money at the as-at date, with the office
    'balance of the matter, in the summary and the client account report; a later payment is not in.
    <Fact>
    Public Sub ClientBalancesAtTheDate()
        ClientMoney(New Date(2001, 4, 2), "R", 5000)
        ClientMoney(New Date(2001, 4, 9), "P", 1200)
        ClientMoney(New Date(2001, 6, 1), "P", 300)
        Bill(New Date(2001, 4, 5), 100)

        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTBALANCESSUMMARY, New Date(1900, 1, 1), New Date(2001, 4, 30))
        objParams.sFromClient = sClient
        objParams.sToClient = sClient
        Assert.True(DataAccess.dbReportPrep(objParams))
        Dim objRow = Rows("clientbalancesummary").Single(Function(r) r("Client") = sClient)
        Assert.Equal(3800D, Num(objRow("Client a/c")))
        Assert.Equal(123D, Num(objRow("Office a/c")))

        objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CACLIENTBALANCES, New Date(2001, 4, 6), New Date(2001, 4, 30))
        objParams.sFromClient = sClient
        objParams.sToClient = sClient
        Assert.True(DataAccess.dbReportPrep(objParams))
        objRow = Rows("caclientbalances").Single(Function(r) r("Client") = sClient)
        Assert.Equal(5000D, Num(objRow("Opening")))
        Assert.Equal(1200D, Num(objRow("Payments")))
        Assert.Equal(3800D, Num(objRow("Balance")))
    End Sub

    'Matters owing office money while holding client money, for the fee earner chosen on the screen.
    <Fact>
    Public Sub MatterDrCrKeepsToTheChosenFeeEarner()
        Bill(New Date(2001, 4, 5), 100)
        ClientMoney(New Date(2001, 4, 9), "R", 500)
        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_MATTERDRCR, New Date(1900, 1, 1), New Date(2001, 4, 30))
        For Each sFeeEarner As String In {"ADM", "XYZ"}
            objParams.sFeeEarner = sFeeEarner
            Assert.True(DataAccess.dbReportPrep(objParams))
            Assert.Equal(If(sFeeEarner = "ADM", 1, 0), Rows("matterdrcr").Where(Function(r) r("Client") = sClient).Count)
        Next
    End Sub

    'Ledger card: the matter's entries in date order with the office and client balances running;
    'the client-ledger-only card starts from an opening balance.
    <Fact>
    Public Sub LedgerCardShowsTheMattersEntries()
        ClientMoney(New Date(2001, 5, 1), "R", 2000)
        Bill(New Date(2001, 5, 3), 200)
        CashReceived(New Date(2001, 5, 10), 246)
        ClientMoney(New Date(2001, 5, 12), "P", 500)

        Dim lSession As Long = DataAccess.dbLedgerCard(sClient, sMatter, Nothing, New Date(2001, 5, 31), False)
        Assert.True(lSession > 0)
        Dim colRows = Rows("ledgermatter1", "SessionID", lSession, "GroupSessionID", 0, "Client", sClient)
        Assert.Equal(4, colRows.Count)
        Assert.Equal(246D, Num(colRows(1)("Office Bal")))
        Assert.Equal(0D, Num(colRows(3)("Office Bal")))
        Assert.Equal(1500D, Num(colRows(3)("Client Bal")))

        lSession = DataAccess.dbClientBankLedger(sClient, sMatter, New Date(2001, 5, 5).ToString, New Date(2001, 5, 31))
        colRows = Rows("ledgermatter3", "SessionID", lSession, "GroupSessionID", 0)
        Assert.Equal({"Opening balance", "Paid out"}, colRows.Select(Function(r) r("Detail")).ToArray())
        Assert.Equal(1500D, Num(colRows(1)("Balance")))
    End Sub

    'Invoices: the printed bill reads the lines of that bill only (parameter InvoiceNo).
    <Fact>
    Public Sub InvoiceShowsItsBill()
        Dim objBill = Bill(New Date(2001, 7, 1), 300)
        Bill(New Date(2001, 7, 2), 50)
        Dim objParams As New clsReportParameters
        objParams.iPreProcess = frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PRINTINVOICE
        objParams.lInvoiceNo = objBill.lTransNo
        Assert.True(DataAccess.dbReportPrep(objParams))

        Dim objRow = Rows("invoice", "InvoiceNo", objBill.lTransNo).Single()
        Assert.Equal(sClient, objRow("Client"))
        Assert.Equal(300D, Num(objRow("Amount")))
        Assert.Equal(69D, Num(objRow("VAT")))
        Assert.Equal(369D, Num(objRow("Total")))
    End Sub

    'VAT on sales by allocation: the VAT share of the part of a bill paid in the period.
    <Fact>
    Public Sub VatAnalysisTakesTheVatShareOfThePayment()
        Dim objBill = Bill(New Date(2001, 8, 1), 1000)
        Dim objCash = CashReceived(New Date(2001, 8, 20), 615)
        Assert.True(DataAccess.dbDoCashReceiptsAllocations(objCash.lTransNo, 615, objBill.lTransNo.ToString, "615"))

        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSISBYCASHREC, New Date(2001, 8, 1), New Date(2001, 8, 31))
        Assert.True(DataAccess.dbReportPrep(objParams))
        Dim objRow = Rows("vatanalysiscash", "SalesType", "I", "PurchasesType", "I").Single(Function(r) r("Account") = sClient)
        Assert.Equal(500D, Num(objRow("Net")))
        Assert.Equal(115D, Num(objRow("VAT")))
    End Sub

    'Disbursements: the billed / unbilled choice (Rad2) and the client range select the rows.
    <Fact>
    Public Sub DisbursementsListBilledOrUnbilled()
        Dim objDisb As New clsDisbursement
        objDisb.dTransDate = New Date(2001, 9, 3)
        objDisb.sBankCode = "760"
        objDisb.sRefNo = "CHQ9"
        objDisb.sClient = sClient
        objDisb.sMatter = sMatter
        objDisb.fAmount = 75
        objDisb.sDisbType = "O"
        objDisb.sDetail1 = "Court fee"
        Assert.True(objDisb.Save())

        Dim objParams = Prep(frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_OFFCACDISBURSEMENTS, New Date(2001, 9, 1), New Date(2001, 9, 30))
        objParams.sFromClient = sClient
        objParams.sToClient = sClient
        objParams.iRad2 = 3
        Assert.True(DataAccess.dbReportPrep(objParams))
        Dim objRow = Rows("disbursementslist", "Rad2", 3).Single()
        Assert.Equal(75D, Num(objRow("Total")))
        Assert.Equal("No", objRow("Billed"))

        objParams.iRad2 = 2
        Assert.True(DataAccess.dbReportPrep(objParams))
        Assert.Empty(Rows("disbursementslist", "Rad2", 2))
    End Sub

    'A list read straight from the tables: office cash received, selected by date range and client.
    <Fact>
    Public Sub CashReceivedListingSelectsByDateAndClient()
        CashReceived(New Date(2001, 10, 5), 120)
        CashReceived(New Date(2001, 11, 5), 80)
        Dim colRows = Rows("officereceipts", "DateRange", Range(New Date(2001, 10, 1), New Date(2001, 10, 31)), "ClientRange", New Object() {sClient, sClient})
        Assert.Equal(120D, Num(colRows.Single()("Amount")))
    End Sub
#End Region

End Class
