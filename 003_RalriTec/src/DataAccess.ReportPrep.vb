' Runs one report-preparation stored procedure, chosen by the report's pre-process kind, on a
' connection the caller supplies, and passes it filters read from a report parameter object. The
' single shared function works as a dispatcher: its Select Case maps each kind to a procedure and
' builds that procedure's parameters. Some parameters are sent in every call, and others are sent
' only when their source value is non-empty. Each branch then calls ExecuteScalar with no timeout
' and turns the scalar into the Boolean result, except the detailed client balances branch, which
' stores the scalar in lGroupSessionID and returns True. Before calling, the caller must open the
' connection and set iPreProcess and whichever fields that branch reads.
Imports System.Data.SqlClient

Partial Public Class DataAccess
#Region "Report"
    ''' <summary>
    ''' Returns the chosen procedure's scalar converted to Boolean by the usual VB rules. A numeric
    ''' 0 gives False and any other number gives True. An empty result set (Nothing) gives False,
    ''' and a database NULL (DBNull) raises InvalidCastException. objReportParameters is mostly
    ''' read, but the detailed client balances branch also writes a value back into it.
    ''' </summary>
    Public Shared Function dbReportPrep( _
        ByVal objDBConn As SqlConnection, _
        ByVal objReportParameters As clsReportParameters _
        ) As Boolean

        ' Each branch assigns cmd a new command on objDBConn, and nothing in this function opens
        ' or closes that connection. ExecuteScalar therefore needs objDBConn to be open already,
        ' or it throws.
        Dim cmd As SqlCommand
        cmd = New SqlCommand("spLedgerCard", objDBConn)
        cmd.CommandType = CommandType.StoredProcedure
        ' A CommandTimeout of 0 makes ADO.NET wait with no time limit. Every branch sets this
        ' again on its own new command, because settings on this first object do not carry over to
        ' a replacement.
        cmd.CommandTimeout = 0
        ' sqlParam is a scratch reference reused for each parameter. Reassigning it after
        ' Parameters.Add does not change the parameter already added, because the collection keeps
        ' the earlier object.
        Dim sqlParam As SqlParameter

        ' If iPreProcess matches none of the cases, no command runs and the function returns its
        ' default, False. A caller therefore cannot tell an unhandled kind from a procedure that
        ' returned 0.
        Select Case objReportParameters.iPreProcess
            ' This branch and the next pass no parameters, so the procedure's result depends only
            ' on data already in the database. The scalar is converted to Boolean implicitly on
            ' assignment.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_FEEANALYSISBYMATTERTYPESUBTYPE
                cmd = New SqlCommand("spReportPPOfficeFEEAnalysisByMatterType", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                ' The conversion follows the rules above: for example, a scalar of 1 gives True, 0
                ' gives False, and no row at all gives False.
                dbReportPrep = cmd.ExecuteScalar

            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_OFFICEINVOICELISTING
                cmd = New SqlCommand("spReportPPOfficeInvoiceListing", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                dbReportPrep = cmd.ExecuteScalar

            ' This branch sends a date range, an optional bank, an optional sort expression and an
            ' optional grouping flag. Only the two dates are sent in every call.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_BANKANDCASHENTRIESPPAYMENTS
                cmd = New SqlCommand("spReportPPCashEntriesPayments", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                ' Most branches send dFrom and dTo as @FromDate and @ToDate with DateTime type.
                ' Branches that report "as at" a single date use only dTo.
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' VB string comparison treats Nothing and "" as equal, so this test skips an unset
                ' value and an empty one alike. For example, sNominal = "" leaves @OFFICEBANK out
                ' of the call entirely.
                If objReportParameters.sNominal <> Nothing Then
                    ' Parameters.Add returns the parameter it has just added, which is why .Value
                    ' can be set in the same statement.
                    cmd.Parameters.Add(New SqlParameter("@OFFICEBANK", SqlDbType.NVarChar)).Value = objReportParameters.sNominal
                End If

                ' iSortBy selects one of three expressions to send as @SORTBYEXPR. For example,
                ' iSortBy = 2 sends sSortBy2Expression, while 0 or 4 sends no sort parameter at
                ' all.
                If objReportParameters.iSortBy = 1 Then
                    cmd.Parameters.Add(New SqlParameter("@SORTBYEXPR", SqlDbType.NVarChar)).Value = objReportParameters.sSortBy1Expression
                ElseIf objReportParameters.iSortBy = 2 Then
                    cmd.Parameters.Add(New SqlParameter("@SORTBYEXPR", SqlDbType.NVarChar)).Value = objReportParameters.sSortBy2Expression
                ElseIf objReportParameters.iSortBy = 3 Then
                    cmd.Parameters.Add(New SqlParameter("@SORTBYEXPR", SqlDbType.NVarChar)).Value = objReportParameters.sSortBy3Expression
                End If

                ' @GROUPBYREDIRECT is sent, always as True, only when iGroupBy is 2 and
                ' sGroupByRedirect is non-empty. The text of sGroupByRedirect is never passed,
                ' only whether it is present.
                If objReportParameters.iGroupBy = 2 Then
                    If objReportParameters.sGroupByRedirect <> Nothing Then
                        sqlParam = New SqlParameter("@GROUPBYREDIRECT", SqlDbType.Bit)
                        sqlParam.Value = True
                        cmd.Parameters.Add(sqlParam)
                    End If
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' Both aged debtor kinds share this branch and its parameters. The test inside
            ' re-reads iPreProcess to pick the detailed or summary procedure name.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSSUMMARY, frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSDETAILED

                If objReportParameters.iPreProcess = frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDDEBTORSDETAILED Then
                    cmd = New SqlCommand("spReportPPAgedDebtorsDetailed", objDBConn)
                Else
                    cmd = New SqlCommand("spReportPPAgedDebtorsSummary", objDBConn)
                End If
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                ' @dAsAt takes dTo, so for these reports the "to" date acts as the as-at date and
                ' dFrom is not sent.
                sqlParam = New SqlParameter("@dAsAt", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' The four fee earner and reference bounds are tested separately, so any mix can
                ' be sent. For example, if only sFromRef = "A" is set, @FromRef is the only bound
                ' passed.
                If objReportParameters.sFromFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@FromFeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@ToFeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sFromRef <> Nothing Then
                    sqlParam = New SqlParameter("@FromRef", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromRef
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToRef <> Nothing Then
                    sqlParam = New SqlParameter("@ToRef", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToRef
                    cmd.Parameters.Add(sqlParam)
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' Aged creditors sends all three dates in every call, with no optional filters.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDCREDITORS

                cmd = New SqlCommand("spReportPPAgedCreditors", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' @TransDate receives dTo, the same value as @ToDate, so this caller can never
                ' make the two differ.
                sqlParam = New SqlParameter("@TransDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Nominal details sends only the date range.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_NOMINALDETAILS

                cmd = New SqlCommand("spReportPPNominalDetails", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Printing an invoice sends only lInvoiceNo, as an Int parameter.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PRINTINVOICE

                cmd = New SqlCommand("spReportPPInvoice", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@InvoiceNo", SqlDbType.Int)
                sqlParam.Value = objReportParameters.lInvoiceNo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' The trial balance sends the date range plus @NominalCategory, but the category is
            ' sent only when sNominalCategory is non-empty.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_TRIALBALANCE

                cmd = New SqlCommand("spReportPPTrialBalance", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                If objReportParameters.sNominalCategory <> Nothing Then
                    sqlParam = New SqlParameter("@NominalCategory", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sNominalCategory
                    cmd.Parameters.Add(sqlParam)
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' The balance sheet sends the trial balance parameters plus @PrintComp, taken from
            ' bCheck1Value and sent in every call.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_BALANCESHEET

                cmd = New SqlCommand("spReportPPBalanceSheet", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@PrintComp", SqlDbType.Bit)
                sqlParam.Value = objReportParameters.bCheck1Value
                cmd.Parameters.Add(sqlParam)

                If objReportParameters.sNominalCategory <> Nothing Then
                    sqlParam = New SqlParameter("@NominalCategory", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sNominalCategory
                    cmd.Parameters.Add(sqlParam)
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' Income and expenditure builds exactly the same parameter set as the balance sheet
            ' branch, and only the procedure name differs. If that parameter set changes, both
            ' branches need the same edit.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_INCNEXP
                cmd = New SqlCommand("spReportPPIncNExp", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@PrintComp", SqlDbType.Bit)
                sqlParam.Value = objReportParameters.bCheck1Value
                cmd.Parameters.Add(sqlParam)

                If objReportParameters.sNominalCategory <> Nothing Then
                    sqlParam = New SqlParameter("@NominalCategory", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sNominalCategory
                    cmd.Parameters.Add(sqlParam)
                End If

                dbReportPrep = cmd.ExecuteScalar


            ' Management accounts adds @BudgetMth from iBudgetMthNo and @YEPractice from
            ' dYEPractice to the date range. All four parameters are sent without any emptiness
            ' test.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPRCOESS_MGTACCOUNTS
                cmd = New SqlCommand("spReportPPMgtAcnt", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@BudgetMth", SqlDbType.Int)
                sqlParam.Value = objReportParameters.iBudgetMthNo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@YEPractice", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dYEPractice
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' The third-party balance list sends its supplier bounds and @CutoffLimit without the
            ' non-empty tests used in other branches, so unset values are passed as they are.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_3RDPARTYBALLIST

                cmd = New SqlCommand("spReportPP3rdPartyList", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@FromSupplier", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sFromSupplier
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToSupplier", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sToSupplier
                cmd.Parameters.Add(sqlParam)

                ' @CutoffLimit is typed Float, SQL Server's double-precision type, so fCutoffLimit
                ' is not rounded to a money scale on the way in.
                sqlParam = New SqlParameter("@CutoffLimit", SqlDbType.Float)
                sqlParam.Value = objReportParameters.fCutoffLimit
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Form 82 sends client bounds in place of supplier bounds, plus the same cutoff limit,
            ' and all of them are sent unconditionally.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_3RDPARTYFORM82
                cmd = New SqlCommand("spReportPP3rdPartyForm82", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sFromClient
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sToClient
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@CutoffLimit", SqlDbType.Float)
                sqlParam.Value = objReportParameters.fCutoffLimit
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Form 83 sends the same parameters as Form 82 except @CutoffLimit.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_3RDPARTYFORM83
                cmd = New SqlCommand("spReportPP3rdPartyForm83", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sFromClient
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sToClient
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Client account balances sends the date range in every call. Four further filters are
            ' each sent only when their value is non-empty.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CACLIENTBALANCES
                cmd = New SqlCommand("spReportPPcaClientBalances", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)


                If objReportParameters.sFromClient <> Nothing Then
                    sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToClient <> Nothing Then
                    sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToClient
                    cmd.Parameters.Add(sqlParam)

                End If

                ' The bank account filter goes out as @BankAc here but as @ClientBank in the
                ' summary branch, because each procedure names it differently.
                If objReportParameters.sBankAccount <> Nothing Then
                    sqlParam = New SqlParameter("@BankAc", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sBankAccount
                    cmd.Parameters.Add(sqlParam)
                End If

                ' An empty sFeeEarner leaves @FeeEarner out here, which differs from the client
                ' balance summary branch, where it is sent regardless.
                If objReportParameters.sFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@FeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' Bank balances sends only the date range.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_BANKBALANCES
                cmd = New SqlCommand("spReportPPBankBalances", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)
                dbReportPrep = cmd.ExecuteScalar


            ' Both VAT analysis branches pass the literal "S" as @Type. They differ only in the
            ' procedure they call.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSIS
                cmd = New SqlCommand("spReportPPVatAnalysisManualAlloc", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@Type", SqlDbType.NVarChar)
                sqlParam.Value = "S"
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' This is the cash receipt variant of the VAT analysis above, with identical
            ' parameters.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSISBYCASHREC
                cmd = New SqlCommand("spReportPPVatAnalysisManualAllocByCashRec", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@Type", SqlDbType.NVarChar)
                sqlParam.Value = "S"
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Parameters can be added in any order, because SqlClient passes stored procedure
            ' parameters by name. Here the client bounds come before @dAsAt, which again takes
            ' dTo.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTBALANCESDETAILED
                cmd = New SqlCommand("spReportPPClientBalancesDetailed", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                If objReportParameters.sFromClient <> Nothing Then
                    sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToClient <> Nothing Then
                    sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToClient
                    cmd.Parameters.Add(sqlParam)
                End If

                sqlParam = New SqlParameter("@dAsAt", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' The scalar is stored in lGroupSessionID on the caller's parameter object, so the
                ' caller reads the procedure's output from there and not from the return value.
                objReportParameters.lGroupSessionID = cmd.ExecuteScalar

                ' This branch returns True once ExecuteScalar completes without an exception,
                ' whatever the scalar was.
                dbReportPrep = True
            ' The client balance summary sends an as-at date (@UpToDate from dTo), an amount
            ' range, optional client bounds, a fee earner and an optional bank.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTBALANCESSUMMARY
                cmd = New SqlCommand("spReportPPClientBalanceSummary", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@UpToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' @MinAmount and @MaxAmount use the Money type, taking fFromAmount and fToAmount.
                ' Both are sent in every call, so the procedure receives a range even when the
                ' fields were left at their defaults.
                sqlParam = New SqlParameter("@MinAmount", SqlDbType.Money)
                sqlParam.Value = objReportParameters.fFromAmount
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@MaxAmount", SqlDbType.Money)
                sqlParam.Value = objReportParameters.fToAmount
                cmd.Parameters.Add(sqlParam)

                If objReportParameters.sFromClient <> Nothing Then
                    sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToClient <> Nothing Then
                    sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToClient
                    cmd.Parameters.Add(sqlParam)
                End If

                ' Unlike the client and bank filters around it, @FeeEarner is added without a
                ' non-empty test.
                sqlParam = New SqlParameter("@FeeEarner", SqlDbType.NVarChar)
                sqlParam.Value = objReportParameters.sFeeEarner
                cmd.Parameters.Add(sqlParam)

                If objReportParameters.sBankAccount <> Nothing Then
                    ' The bank filter here uses the one-statement Add(...).Value form. It is still
                    ' sent only when sBankAccount is non-empty.
                    cmd.Parameters.Add(New SqlParameter("@ClientBank", SqlDbType.NVarChar)).Value = objReportParameters.sBankAccount
                End If

                dbReportPrep = cmd.ExecuteScalar

            ' Time versus billed sends only the date range.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_TIMEVSBILLED
                cmd = New SqlCommand("spReportPPTimeVsBilled", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Printing statements sends client and fee earner ranges, each bound optional. No
            ' dates are passed.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PRINTSTATEMENTS
                cmd = New SqlCommand("spReportPPPrintStatements", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                If objReportParameters.sFromClient <> Nothing Then
                    sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToClient <> Nothing Then
                    sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sFromFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@FromFeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@ToFeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                ' @SHOWUNALLOCATEDONLY reads bCheck1Value, the same field the balance sheet and
                ' income branches send as @PrintComp. Its meaning therefore depends on which
                ' report set it.
                sqlParam = New SqlParameter("@SHOWUNALLOCATEDONLY", SqlDbType.Bit)
                sqlParam.Value = objReportParameters.bCheck1Value
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Matter debit and credit sends optional client bounds and an optional fee earner. The
            ' as-at date @UpToDate is sent in every call.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_MATTERDRCR
                cmd = New SqlCommand("spReportPPMatterDrCr", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                If objReportParameters.sFromClient <> Nothing Then
                    sqlParam = New SqlParameter("@FromClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFromClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sToClient <> Nothing Then
                    sqlParam = New SqlParameter("@ToClient", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sToClient
                    cmd.Parameters.Add(sqlParam)
                End If

                If objReportParameters.sFeeEarner <> Nothing Then
                    sqlParam = New SqlParameter("@FeeEarner", SqlDbType.NVarChar)
                    sqlParam.Value = objReportParameters.sFeeEarner
                    cmd.Parameters.Add(sqlParam)
                End If

                sqlParam = New SqlParameter("@UpToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Dormant matters sends only @ToDate, from dTo.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_DORMANTMATTERS
                cmd = New SqlCommand("spReportPPDormantMatters", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Client extra details sends the field ID in every call. A range matching the field's
            ' type is then added.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTEXTRADETAILS
                cmd = New SqlCommand("spReportPPClientExtraDetail", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@ID", SqlDbType.Int)
                sqlParam.Value = objReportParameters.iExtraDetailFieldID
                cmd.Parameters.Add(sqlParam)

                ' sExtraDetailFieldType chooses the range. "C" sends a text range from sFromRef
                ' and sToRef, each optional. "D" sends a date range from dFrom and dTo. "N" sends
                ' a numeric range from fFromAmount and fToAmount. Any other value sends only @ID.
                Select Case objReportParameters.sExtraDetailFieldType
                    Case "C"
                        If objReportParameters.sFromRef <> Nothing Then
                            sqlParam = New SqlParameter("@FromC", SqlDbType.NVarChar)
                            sqlParam.Value = objReportParameters.sFromRef
                            cmd.Parameters.Add(sqlParam)
                        End If

                        If objReportParameters.sToRef <> Nothing Then
                            sqlParam = New SqlParameter("@ToC", SqlDbType.NVarChar)
                            sqlParam.Value = objReportParameters.sToRef
                            cmd.Parameters.Add(sqlParam)
                        End If
                    ' The date range for a "D" field reuses dFrom and dTo, the same fields other
                    ' reports use for their period.
                    Case "D"
                        sqlParam = New SqlParameter("@FromD", SqlDbType.DateTime)
                        sqlParam.Value = objReportParameters.dFrom
                        cmd.Parameters.Add(sqlParam)

                        sqlParam = New SqlParameter("@ToD", SqlDbType.DateTime)
                        sqlParam.Value = objReportParameters.dTo
                        cmd.Parameters.Add(sqlParam)
                    ' For an "N" field the amount fields go out as Float, whereas the client
                    ' balance summary sends them as Money.
                    Case "N"
                        sqlParam = New SqlParameter("@FromN", SqlDbType.Float)
                        sqlParam.Value = objReportParameters.fFromAmount
                        cmd.Parameters.Add(sqlParam)

                        sqlParam = New SqlParameter("@ToN", SqlDbType.Float)
                        sqlParam.Value = objReportParameters.fToAmount
                        cmd.Parameters.Add(sqlParam)
                End Select

                dbReportPrep = cmd.ExecuteScalar

            ' The matter extra details branch mirrors the client one above line for line,
            ' differing only in its procedure. An edit to either type switch should be copied to
            ' the other.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_MATTEREXTRADETAILS
                cmd = New SqlCommand("spReportPPMatterExtraDetail", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@ID", SqlDbType.Int)
                sqlParam.Value = objReportParameters.iExtraDetailFieldID
                cmd.Parameters.Add(sqlParam)

                ' As in the client variant, the field type selects a "C", "D" or "N" range, and
                ' any other type sends only @ID.
                Select Case objReportParameters.sExtraDetailFieldType
                    Case "C"
                        If objReportParameters.sFromRef <> Nothing Then
                            sqlParam = New SqlParameter("@FromC", SqlDbType.NVarChar)
                            sqlParam.Value = objReportParameters.sFromRef
                            cmd.Parameters.Add(sqlParam)
                        End If

                        If objReportParameters.sToRef <> Nothing Then
                            sqlParam = New SqlParameter("@ToC", SqlDbType.NVarChar)
                            sqlParam.Value = objReportParameters.sToRef
                            cmd.Parameters.Add(sqlParam)
                        End If
                    Case "D"
                        sqlParam = New SqlParameter("@FromD", SqlDbType.DateTime)
                        sqlParam.Value = objReportParameters.dFrom
                        cmd.Parameters.Add(sqlParam)

                        sqlParam = New SqlParameter("@ToD", SqlDbType.DateTime)
                        sqlParam.Value = objReportParameters.dTo
                        cmd.Parameters.Add(sqlParam)
                    Case "N"
                        sqlParam = New SqlParameter("@FromN", SqlDbType.Float)
                        sqlParam.Value = objReportParameters.fFromAmount
                        cmd.Parameters.Add(sqlParam)

                        sqlParam = New SqlParameter("@ToN", SqlDbType.Float)
                        sqlParam.Value = objReportParameters.fToAmount
                        cmd.Parameters.Add(sqlParam)
                End Select

                dbReportPrep = cmd.ExecuteScalar


            ' Foreign currency sends only the date range.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_FOREIGNCURRENCY
                cmd = New SqlCommand("spReportPPForeignCurrency", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@FromDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dFrom
                cmd.Parameters.Add(sqlParam)

                sqlParam = New SqlParameter("@ToDate", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                dbReportPrep = cmd.ExecuteScalar

            ' Aged balances sends only @dAsAt, from dTo.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_AGEDBALANCES
                cmd = New SqlCommand("spReportPPAgedBalances", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                sqlParam = New SqlParameter("@dAsAt", SqlDbType.DateTime)
                sqlParam.Value = objReportParameters.dTo
                cmd.Parameters.Add(sqlParam)

                ' This CBool is explicit, but the rules are the same as the implicit conversions
                ' above, and a DBNull scalar still raises an exception.
                dbReportPrep = CBool(cmd.ExecuteScalar)

            ' The pro forma invoice branch sends all five filters without non-empty tests, unlike
            ' the optional filters in the other client-range branches.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PROFINVOICE
                cmd = New SqlCommand("spReportPPProfInvoice", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@FromClient", SqlDbType.NVarChar)).Value = objReportParameters.sFromClient
                cmd.Parameters.Add(New SqlParameter("@ToClient", SqlDbType.NVarChar)).Value = objReportParameters.sToClient
                cmd.Parameters.Add(New SqlParameter("@FromDate", SqlDbType.DateTime)).Value = objReportParameters.dFrom
                cmd.Parameters.Add(New SqlParameter("@ToDate", SqlDbType.DateTime)).Value = objReportParameters.dTo
                cmd.Parameters.Add(New SqlParameter("@FeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sFeeEarner

                dbReportPrep = CBool(cmd.ExecuteScalar)


            ' This branch repeats the aged debtors filters with single-line Ifs: @dAsAt from dTo
            ' is always sent, and each fee earner or reference bound is sent only when non-empty.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PROFAGEDDEBTORSSUMMARY
                cmd = New SqlCommand("spReportPPProfAgedDebtorsSummary", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@dAsAt", SqlDbType.DateTime)).Value = objReportParameters.dTo
                If objReportParameters.sFromFeeEarner <> Nothing Then cmd.Parameters.Add(New SqlParameter("@FromFeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sFromFeeEarner
                If objReportParameters.sToFeeEarner <> Nothing Then cmd.Parameters.Add(New SqlParameter("@ToFeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sToFeeEarner
                If objReportParameters.sFromRef <> Nothing Then cmd.Parameters.Add(New SqlParameter("@FromRef", SqlDbType.NVarChar)).Value = objReportParameters.sFromRef
                If objReportParameters.sToRef <> Nothing Then cmd.Parameters.Add(New SqlParameter("@ToRef", SqlDbType.NVarChar)).Value = objReportParameters.sToRef

                dbReportPrep = CBool(cmd.ExecuteScalar)

            ' This is the detailed counterpart, with parameters identical to the summary branch
            ' above.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PROFAGEDDEBTORSDETAILED
                cmd = New SqlCommand("spReportPPProfAgedDebtorsDetailed", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@dAsAt", SqlDbType.DateTime)).Value = objReportParameters.dTo
                If objReportParameters.sFromFeeEarner <> Nothing Then cmd.Parameters.Add(New SqlParameter("@FromFeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sFromFeeEarner
                If objReportParameters.sToFeeEarner <> Nothing Then cmd.Parameters.Add(New SqlParameter("@ToFeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sToFeeEarner
                If objReportParameters.sFromRef <> Nothing Then cmd.Parameters.Add(New SqlParameter("@FromRef", SqlDbType.NVarChar)).Value = objReportParameters.sFromRef
                If objReportParameters.sToRef <> Nothing Then cmd.Parameters.Add(New SqlParameter("@ToRef", SqlDbType.NVarChar)).Value = objReportParameters.sToRef

                dbReportPrep = CBool(cmd.ExecuteScalar)


            ' Printing a pro forma invoice sends only lInvoiceNo, as the ordinary invoice branch
            ' does.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_PROFPRNTINVOICE
                cmd = New SqlCommand("spReportPPProfPrntInvoice", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@InvoiceNo", SqlDbType.Int)).Value = objReportParameters.lInvoiceNo

                dbReportPrep = CBool(cmd.ExecuteScalar)

            ' The stamp duty receipts and payments branches each send only the date range to their
            ' own procedure.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_STAMPDUTYRECEIPTS
                cmd = New SqlCommand("spReportPPStampDutyReceipts", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@FromDate", SqlDbType.DateTime)).Value = objReportParameters.dFrom
                cmd.Parameters.Add(New SqlParameter("@ToDate", SqlDbType.DateTime)).Value = objReportParameters.dTo


                dbReportPrep = CBool(cmd.ExecuteScalar)


            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_STAMPDUTYPAYMENTS
                cmd = New SqlCommand("spReportPPStampDutyPayments", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@FromDate", SqlDbType.DateTime)).Value = objReportParameters.dFrom
                cmd.Parameters.Add(New SqlParameter("@ToDate", SqlDbType.DateTime)).Value = objReportParameters.dTo

                dbReportPrep = CBool(cmd.ExecuteScalar)

            ' Unchanged client balances sends the date range, plus @FeeEarner only when sFeeEarner
            ' is non-empty.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_UNCHANGEDCLIENTBALS
                cmd = New SqlCommand("spReportPPUnchangedClientBals", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add(New SqlParameter("@FromDate", SqlDbType.DateTime)).Value = objReportParameters.dFrom
                cmd.Parameters.Add(New SqlParameter("@ToDate", SqlDbType.DateTime)).Value = objReportParameters.dTo
                If objReportParameters.sFeeEarner <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@FeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sFeeEarner
                End If

                dbReportPrep = CBool(cmd.ExecuteScalar)


            ' In office account disbursements every filter is optional, including both dates, so a
            ' call can run with only @BILLED.
            Case frmReports.enumREPORTPREPROCESS.enumREPORTPREPROCESS_OFFCACDISBURSEMENTS
                cmd = New SqlCommand("spReportPPOffcAcDisbursements", objDBConn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                ' Comparing a date with Nothing tests it against the type's default value. An
                ' unset dFrom or dTo therefore leaves that date parameter out of the call.
                If objReportParameters.dFrom <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@FromDate", SqlDbType.DateTime)).Value = objReportParameters.dFrom
                End If
                If objReportParameters.dTo <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@ToDate", SqlDbType.DateTime)).Value = objReportParameters.dTo
                End If

                If objReportParameters.sFromClient <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@FromClient", SqlDbType.NVarChar)).Value = objReportParameters.sFromClient
                End If
                If objReportParameters.sToClient <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@ToClient", SqlDbType.NVarChar)).Value = objReportParameters.sToClient
                End If
                ' sOutlayAnalysis is sent as @OutlayAnal only when non-empty. No other branch in
                ' this function reads it.
                If objReportParameters.sOutlayAnalysis <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@OutlayAnal", SqlDbType.NVarChar)).Value = objReportParameters.sOutlayAnalysis
                End If

                If objReportParameters.sFeeEarner <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@FeeEarner", SqlDbType.NVarChar)).Value = objReportParameters.sFeeEarner
                End If

                ' sNominal is sent here as @OfficeBank, the same field the cash entries branch
                ' sends as @OFFICEBANK.
                If objReportParameters.sNominal <> Nothing Then
                    cmd.Parameters.Add(New SqlParameter("@OfficeBank", SqlDbType.NVarChar)).Value = objReportParameters.sNominal
                End If
                ' iRad2 is the only value in this branch sent without a test, and it goes out
                ' under the NVarChar type.
                cmd.Parameters.Add(New SqlParameter("@BILLED", SqlDbType.NVarChar)).Value = objReportParameters.iRad2

                dbReportPrep = CBool(cmd.ExecuteScalar)


        End Select

    End Function

#End Region


End Class
