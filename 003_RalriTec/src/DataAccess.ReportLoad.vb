' Loads the settings of one report definition from the database into a report-parameters object.
' The stored procedure spReportLoad is run with the report's ID, and a single result row is copied
' field by field onto the object the caller passed in. Every nullable column falls back to a fixed
' default: False for flags, Nothing for most captions and expressions, 1 or 0 for numeric
' defaults. Many captions are read only when the matching Show flag came back true, so each flag
' has to be assigned before its caption check. The caller supplies and owns the open connection,
' and the method only closes the reader it opened.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Security.Cryptography

Partial Public Class DataAccess


#Region "R E P O R T S"

    ''' <summary>
    ''' Runs spReportLoad for objReportParameters.lID and writes the returned row's columns onto
    ''' that same object, which is both the input (the ID) and the output (every loaded setting).
    ''' The connection must already be open, because ExecuteReader on a closed SqlConnection throws
    ''' InvalidOperationException. The connection is neither opened nor closed here. Any database or
    ''' conversion exception propagates to the caller and does not come back as False.
    ''' </summary>
    Public Shared Function dbReportLoad(ByRef objDBConn As SqlConnection, ByRef objReportParameters As clsReportParameters) As Boolean
        Dim oPurchaseInvoices As New List(Of clsPurchaseInvoice)
        Dim oData As SqlDataReader
        ' CommandType is set to StoredProcedure on the next statement, so the text "spReportLoad"
        ' is taken as a procedure name rather than as a SQL batch.
        Dim oSqlClientCommand As New SqlClient.SqlCommand("spReportLoad", objDBConn)

        oSqlClientCommand.CommandType = CommandType.StoredProcedure

        ' The parameter is typed Int explicitly, so lID has to hold a value that fits in a 32-bit
        ' SQL int when the command runs.
        Dim param1 As New SqlParameter("@ID", SqlDbType.Int)
        param1.Value = objReportParameters.lID

        oSqlClientCommand.Parameters.Add(param1)
        ' A single reader serves the whole method. On a connection without multiple active result
        ' sets, no other command can run on objDBConn until this reader is closed at the end.
        oData = oSqlClientCommand.ExecuteReader

        ' Only the first row is consumed, and any further rows the procedure returns are ignored.
        ' If no row comes back, none of the fields on objReportParameters are touched and they
        ' keep whatever values they had before the call.
        If oData.Read Then
            ' Each column is located by name through GetOrdinal, which throws
            ' IndexOutOfRangeException when the result set has no such column. Every column named
            ' below must therefore be returned by spReportLoad, even if its value is NULL.
            If Not (oData.IsDBNull(oData.GetOrdinal("ReportFilename"))) Then objReportParameters.sReportFileName = oData("ReportFilename") Else objReportParameters.sReportFileName = Nothing
            ' The report name is also used as the initial caption. When ReportName is NULL,
            ' sReportName becomes Nothing but sReportCaption becomes an empty string, so code that
            ' reads the caption gets a string rather than Nothing.
            If Not (oData.IsDBNull(oData.GetOrdinal("ReportName"))) Then objReportParameters.sReportName = oData("ReportName") : objReportParameters.sReportCaption = oData("ReportName") Else objReportParameters.sReportName = Nothing : objReportParameters.sReportCaption = ""
            ' Unlike the neighbouring lines, this has no Else branch, so a NULL PreProcess leaves
            ' iPreProcess at its previous value. A non-null value is converted directly to
            ' frmReports.enumREPORTPREPROCESS, so a number with no matching member is still stored
            ' without error.
            If Not (oData.IsDBNull(oData.GetOrdinal("PreProcess"))) Then objReportParameters.iPreProcess = CType(oData("PreProcess"), frmReports.enumREPORTPREPROCESS)

            ' IIf evaluates both of its value arguments before choosing one, so
            ' oData("ShowDateRange") is read even when the column is NULL. The indexer then
            ' returns DBNull.Value, which IIf discards in favour of False. The result comes back
            ' as Object and is converted to the field's type on assignment.
            objReportParameters.bShowDateRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowDateRange"))), oData("ShowDateRange"), False)
            ' The date captions and HideFromDate are loaded whatever ShowDateRange says, so they
            ' are filled in even for reports that do not show a date range.
            objReportParameters.sFromDateCaption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("FromDateCaption"))), oData("FromDateCaption"), Nothing)
            objReportParameters.sToDateCaption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ToDateCaption"))), oData("ToDateCaption"), Nothing)
            objReportParameters.bHideFromDate = IIf(Not (oData.IsDBNull(oData.GetOrdinal("HideFromDate"))), oData("HideFromDate"), False)

            ' This is the first instance of the flag-then-caption pattern that runs through the
            ' rest of the row. The flag defaults to False on NULL. The caption is read only when
            ' the flag is true, and otherwise it keeps its earlier value. For example,
            ' ShowFeeEarnerSelection = NULL gives False, and FeeEarnerCaption is never examined.
            ' ShowFeeEarnerSelection = 1 with FeeEarnerCaption = NULL gives True and
            ' sFeeEarnerCaption = Nothing.
            objReportParameters.bShowFeeEarnerSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowFeeEarnerSelection"))), oData("ShowFeeEarnerSelection"), False)
            If objReportParameters.bShowFeeEarnerSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FeeEarnerCaption"))) Then objReportParameters.sFeeEarnerCaption = oData("FeeEarnerCaption") Else objReportParameters.sFeeEarnerCaption = Nothing
            End If

            ' The three sort captions and three sort expressions are loaded unconditionally,
            ' independent of ShowSortBy.
            objReportParameters.bShowSortBy = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowSortBy"))), oData("ShowSortBy"), False)
            objReportParameters.sSortBy1Caption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy1Caption"))), oData("SortBy1Caption"), Nothing)
            objReportParameters.sSortBy2Caption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy2Caption"))), oData("SortBy2Caption"), Nothing)
            objReportParameters.sSortBy3Caption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy3Caption"))), oData("SortBy3Caption"), Nothing)
            objReportParameters.sSortBy1Expression = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy1Expression"))), oData("SortBy1Expression"), Nothing)
            objReportParameters.sSortBy2Expression = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy2Expression"))), oData("SortBy2Expression"), Nothing)
            objReportParameters.sSortBy3Expression = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortBy3Expression"))), oData("SortBy3Expression"), Nothing)
            ' SortByDefault falls back to 1 rather than 0 when NULL. For a row with SortByDefault
            ' NULL, iSortByDefault becomes 1, which lines up with the numbering of the SortBy1
            ' columns above.
            objReportParameters.iSortByDefault = IIf(Not (oData.IsDBNull(oData.GetOrdinal("SortByDefault"))), oData("SortByDefault"), 1)

            objReportParameters.bShowClientTypeSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowClientTypeSelection"))), oData("ShowClientTypeSelection"), False)
            If objReportParameters.bShowClientTypeSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("ClientTypeCaption"))) Then objReportParameters.sClientTypeCaption = oData("ClientTypeCaption") Else objReportParameters.sClientTypeCaption = Nothing
            End If

            objReportParameters.bShowMatterTypeSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowMatterTypeSelection"))), oData("ShowMatterTypeSelection"), False)
            If objReportParameters.bShowMatterTypeSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("MatterTypeCaption"))) Then objReportParameters.sMatterTypeCaption = oData("MatterTypeCaption") Else objReportParameters.sMatterTypeCaption = Nothing
            End If

            ' The flag column is spelled ShowMatterSubtypeSelection, while the caption column is
            ' MatterSubTypeCaption. GetOrdinal retries a failed exact-case lookup without regard
            ' to case, so both names resolve as long as the procedure returns them under either
            ' casing.
            objReportParameters.bShowMatterSubTypeSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowMatterSubtypeSelection"))), oData("ShowMatterSubtypeSelection"), False)
            If objReportParameters.bShowMatterSubTypeSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("MatterSubTypeCaption"))) Then objReportParameters.sMatterSubTypeCaption = oData("MatterSubTypeCaption") Else objReportParameters.sMatterSubTypeCaption = Nothing
            End If

            ' Range selections carry two captions, a from caption and a to caption. Both are read
            ' under the single ShowClientRange flag, and each can independently be Nothing.
            objReportParameters.bShowClientRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowClientRange"))), oData("ShowClientRange"), False)
            If objReportParameters.bShowClientRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromClientCaption"))) Then objReportParameters.sFromClientCaption = oData("FromClientCaption") Else objReportParameters.sFromClientCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToClientCaption"))) Then objReportParameters.sToClientCaption = oData("ToClientCaption") Else objReportParameters.sToClientCaption = Nothing
            End If

            objReportParameters.bShowMatterRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowMatterRange"))), oData("ShowMatterRange"), False)
            If objReportParameters.bShowMatterRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromMatterCaption"))) Then objReportParameters.sFromMatterCaption = oData("FromMatterCaption") Else objReportParameters.sFromMatterCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToMatterCaption"))) Then objReportParameters.sToMatterCaption = oData("ToMatterCaption") Else objReportParameters.sToMatterCaption = Nothing
            End If

            ' As with the date range, the amount captions and HideFromAmount are read regardless
            ' of ShowAmountRange.
            objReportParameters.bShowAmountRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowAmountRange"))), oData("ShowAmountRange"), False)
            objReportParameters.sFromAmountCaption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("FromAmountCaption"))), oData("FromAmountCaption"), Nothing)
            objReportParameters.sToAmountCaption = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ToAmountCaption"))), oData("ToAmountCaption"), Nothing)
            objReportParameters.bHideFromAmount = IIf(Not (oData.IsDBNull(oData.GetOrdinal("HideFromAmount"))), oData("HideFromAmount"), False)

            ' Each of the three check boxes has its own Show flag gating its caption. Their
            ' default states are loaded separately, further down, and are not gated by these
            ' flags.
            objReportParameters.bShowCheck1 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowCheck1"))), oData("ShowCheck1"), False)
            If objReportParameters.bShowCheck1 Then
                If Not (oData.IsDBNull(oData.GetOrdinal("Check1Caption"))) Then objReportParameters.sCheck1Caption = oData("Check1Caption") Else objReportParameters.sCheck1Caption = Nothing
            End If

            objReportParameters.bShowCheck2 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowCheck2"))), oData("ShowCheck2"), False)
            If objReportParameters.bShowCheck2 Then
                If Not (oData.IsDBNull(oData.GetOrdinal("Check2Caption"))) Then objReportParameters.sCheck2Caption = oData("Check2Caption") Else objReportParameters.sCheck2Caption = Nothing
            End If

            objReportParameters.bShowCheck3 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowCheck3"))), oData("ShowCheck3"), False)
            If objReportParameters.bShowCheck3 Then
                If Not (oData.IsDBNull(oData.GetOrdinal("Check3Caption"))) Then objReportParameters.sCheck3Caption = oData("Check3Caption") Else objReportParameters.sCheck3Caption = Nothing
            End If

            ' The seven Redirect columns are read unconditionally, whatever ShowCheck1, ShowCheck2
            ' and ShowCheck3 hold. Each one maps a NULL to Nothing.
            If Not (oData.IsDBNull(oData.GetOrdinal("Check1Redirect"))) Then objReportParameters.sCheck1Redirect = oData("Check1Redirect") Else objReportParameters.sCheck1Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check2Redirect"))) Then objReportParameters.sCheck2Redirect = oData("Check2Redirect") Else objReportParameters.sCheck2Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check3Redirect"))) Then objReportParameters.sCheck3Redirect = oData("Check3Redirect") Else objReportParameters.sCheck3Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check12Redirect"))) Then objReportParameters.sCheck12Redirect = oData("Check12Redirect") Else objReportParameters.sCheck12Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check23Redirect"))) Then objReportParameters.sCheck23Redirect = oData("Check23Redirect") Else objReportParameters.sCheck23Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check13Redirect"))) Then objReportParameters.sCheck13Redirect = oData("Check13Redirect") Else objReportParameters.sCheck13Redirect = Nothing
            If Not (oData.IsDBNull(oData.GetOrdinal("Check123Redirect"))) Then objReportParameters.sCheck123Redirect = oData("Check123Redirect") Else objReportParameters.sCheck123Redirect = Nothing

            objReportParameters.bShowFeeEarnerRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowFeeEarnerRange"))), oData("ShowFeeEarnerRange"), False)
            If objReportParameters.bShowFeeEarnerRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromFeeEarnerCaption"))) Then objReportParameters.sFromFeeEarnerCaption = oData("FromFeeEarnerCaption") Else objReportParameters.sFromFeeEarnerCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToFeeEarnerCaption"))) Then objReportParameters.sToFeeEarnerCaption = oData("ToFeeEarnerCaption") Else objReportParameters.sToFeeEarnerCaption = Nothing
            End If

            objReportParameters.bShowRefRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowRefRange"))), oData("ShowRefRange"), False)
            If objReportParameters.bShowRefRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromRefCaption"))) Then objReportParameters.sFromRefCaption = oData("FromRefCaption") Else objReportParameters.sFromRefCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToRefCaption"))) Then objReportParameters.sToRefCaption = oData("ToRefCaption") Else objReportParameters.sToRefCaption = Nothing
            End If

            objReportParameters.bShowOutlayAnalysisSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowOutlayAnalysisSelection"))), oData("ShowOutlayAnalysisSelection"), False)
            If objReportParameters.bShowOutlayAnalysisSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("OutlayAnalysisCaption"))) Then objReportParameters.sOutlayAnalysisCaption = oData("OutlayAnalysisCaption") Else objReportParameters.sOutlayAnalysisCaption = Nothing
            End If

            objReportParameters.bShowBankAccountSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowBankAccountSelection"))), oData("ShowBankAccountSelection"), False)
            If objReportParameters.bShowBankAccountSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("BankAccountCaption"))) Then objReportParameters.sBankAccountCaption = oData("BankAccountCaption") Else objReportParameters.sBankAccountCaption = Nothing
            End If

            objReportParameters.bShowSupplierRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowSupplierRange"))), oData("ShowSupplierRange"), False)
            If objReportParameters.bShowSupplierRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromSupplierCaption"))) Then objReportParameters.sFromSupplierCaption = oData("FromSupplierCaption") Else objReportParameters.sFromSupplierCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToSupplierCaption"))) Then objReportParameters.sToSupplierCaption = oData("ToSupplierCaption") Else objReportParameters.sToSupplierCaption = Nothing
            End If

            objReportParameters.bShowNominalCategorySelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowNominalCategorySelection"))), oData("ShowNominalCategorySelection"), False)
            If objReportParameters.bShowNominalCategorySelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("NominalCategoryCaption"))) Then objReportParameters.sNominalCategoryCaption = oData("NominalCategoryCaption") Else objReportParameters.sNominalCategoryCaption = Nothing
            End If

            ' The group-by block gates three values on one flag: two captions and GroupByRedirect.
            ' When ShowGroupBy is false, all three keep their previous values, including the
            ' redirect.
            objReportParameters.bShowGroupBy = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowGroupBy"))), oData("ShowGroupBy"), False)
            If objReportParameters.bShowGroupBy Then
                If Not (oData.IsDBNull(oData.GetOrdinal("GroupBy1Caption"))) Then objReportParameters.sGroupBy1Caption = oData("GroupBy1Caption") Else objReportParameters.sGroupBy1Caption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("GroupBy2Caption"))) Then objReportParameters.sGroupBy2Caption = oData("GroupBy2Caption") Else objReportParameters.sGroupBy2Caption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("GroupByRedirect"))) Then objReportParameters.sGroupByRedirect = oData("GroupByRedirect") Else objReportParameters.sGroupByRedirect = Nothing
            End If

            objReportParameters.bShowSupplierSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowSupplierSelection"))), oData("ShowSupplierSelection"), False)
            If objReportParameters.bShowSupplierSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("SupplierCaption"))) Then objReportParameters.sSupplierCaption = oData("SupplierCaption") Else objReportParameters.sSupplierCaption = Nothing
            End If

            objReportParameters.bShowNominalSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowNominalSelection"))), oData("ShowNominalSelection"), False)
            If objReportParameters.bShowNominalSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("NominalCaption"))) Then objReportParameters.sNominalCaption = oData("NominalCaption") Else objReportParameters.sNominalCaption = Nothing
            End If
            ' NominalDefault sits outside the ShowNominalSelection block, so it is loaded, or set
            ' to Nothing, even when nominal selection is hidden.
            objReportParameters.sNominalDefault = IIf(Not (oData.IsDBNull(oData.GetOrdinal("NominalDefault"))), oData("NominalDefault"), Nothing)

            objReportParameters.bShowNominalRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowNominalRange"))), oData("ShowNominalRange"), False)
            If objReportParameters.bShowNominalRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromNominalCaption"))) Then objReportParameters.sFromNominalCaption = oData("FromNominalCaption") Else objReportParameters.sFromNominalCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToNominalCaption"))) Then objReportParameters.sToNominalCaption = oData("ToNominalCaption") Else objReportParameters.sToNominalCaption = Nothing
            End If

            objReportParameters.bShowTransNoRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowTransNoRange"))), oData("ShowTransNoRange"), False)
            If objReportParameters.bShowTransNoRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromTransNoCaption"))) Then objReportParameters.sFromTransNoCaption = oData("FromTransNoCaption") Else objReportParameters.sFromTransNoCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToTransNoCaption"))) Then objReportParameters.sToTransNoCaption = oData("ToTransNoCaption") Else objReportParameters.sToTransNoCaption = Nothing
            End If

            ' Both flags are read before either caption block runs. Each caption still depends
            ' only on its own flag, so with ShowBudgetMthNo = 1 and ShowYEPractice = NULL, only
            ' BudgetMthNoCaption is read.
            objReportParameters.bShowBudgetMthNo = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowBudgetMthNo"))), oData("ShowBudgetMthNo"), False)
            objReportParameters.bShowYEPractice = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowYEPractice"))), oData("ShowYEPractice"), False)

            If objReportParameters.bShowBudgetMthNo Then
                If Not (oData.IsDBNull(oData.GetOrdinal("BudgetMthNoCaption"))) Then objReportParameters.sBudgetMthNoCaption = oData("BudgetMthNoCaption") Else objReportParameters.sBudgetMthNoCaption = Nothing
            End If

            If objReportParameters.bShowYEPractice Then
                If Not (oData.IsDBNull(oData.GetOrdinal("YEPracticeCaption"))) Then objReportParameters.sYEPracticeCaption = oData("YEPracticeCaption") Else objReportParameters.sYEPracticeCaption = Nothing
            End If

            objReportParameters.bShowCutoffLimit = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowCutoffLimit"))), oData("ShowCutoffLimit"), False)
            If objReportParameters.bShowCutoffLimit Then
                If Not (oData.IsDBNull(oData.GetOrdinal("CutoffLimitCaption"))) Then objReportParameters.sCutoffLimitCaption = oData("CutoffLimitCaption") Else objReportParameters.sCutoffLimitCaption = Nothing
            End If

            objReportParameters.bShowStaffSelection = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowStaffSelection"))), oData("ShowStaffSelection"), False)
            If objReportParameters.bShowStaffSelection Then
                If Not (oData.IsDBNull(oData.GetOrdinal("StaffCaption"))) Then objReportParameters.sStaffCaption = oData("StaffCaption") Else objReportParameters.sStaffCaption = Nothing
            End If

            objReportParameters.bShowStaffRange = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowStaffRange"))), oData("ShowStaffRange"), False)
            If objReportParameters.bShowStaffRange Then
                If Not (oData.IsDBNull(oData.GetOrdinal("FromStaffCaption"))) Then objReportParameters.sFromStaffCaption = oData("FromStaffCaption") Else objReportParameters.sFromStaffCaption = Nothing
                If Not (oData.IsDBNull(oData.GetOrdinal("ToStaffCaption"))) Then objReportParameters.sToStaffCaption = oData("ToStaffCaption") Else objReportParameters.sToStaffCaption = Nothing
            End If

            ' Each radio group is loaded as a flag, a heading, three option captions and a
            ' default. The heading and captions are read whatever the Show flag holds.
            objReportParameters.bShowRad1 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowRad1"))), oData("ShowRad1"), False)
            objReportParameters.sRad1Heading = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad1Heading"))), oData("Rad1Heading"), Nothing)
            objReportParameters.sRad1Caption1 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad1Caption1"))), oData("Rad1Caption1"), Nothing)
            objReportParameters.sRad1Caption2 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad1Caption2"))), oData("Rad1Caption2"), Nothing)
            objReportParameters.sRad1Caption3 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad1Caption3"))), oData("Rad1Caption3"), Nothing)
            ' The radio default falls back to 0, not 1 as SortByDefault does, when the column is
            ' NULL.
            objReportParameters.iRad1Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad1Default"))), oData("Rad1Default"), 0)

            objReportParameters.bShowRad2 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowRad2"))), oData("ShowRad2"), False)
            objReportParameters.sRad2Heading = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad2Heading"))), oData("Rad2Heading"), Nothing)
            objReportParameters.sRad2Caption1 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad2Caption1"))), oData("Rad2Caption1"), Nothing)
            objReportParameters.sRad2Caption2 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad2Caption2"))), oData("Rad2Caption2"), Nothing)
            objReportParameters.sRad2Caption3 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad2Caption3"))), oData("Rad2Caption3"), Nothing)
            objReportParameters.iRad2Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad2Default"))), oData("Rad2Default"), 0)

            objReportParameters.bShowRad3 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowRad3"))), oData("ShowRad3"), False)
            objReportParameters.sRad3Heading = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad3Heading"))), oData("Rad3Heading"), Nothing)
            objReportParameters.sRad3Caption1 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad3Caption1"))), oData("Rad3Caption1"), Nothing)
            objReportParameters.sRad3Caption2 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad3Caption2"))), oData("Rad3Caption2"), Nothing)
            objReportParameters.sRad3Caption3 = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad3Caption3"))), oData("Rad3Caption3"), Nothing)
            objReportParameters.iRad3Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Rad3Default"))), oData("Rad3Default"), 0)

            ' The check-box defaults are independent of the ShowCheck flags and of the Redirect
            ' columns, and each defaults to False on NULL.
            objReportParameters.bCheck1Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Check1Default"))), oData("Check1Default"), False)
            objReportParameters.bCheck2Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Check2Default"))), oData("Check2Default"), False)
            objReportParameters.bCheck3Default = IIf(Not (oData.IsDBNull(oData.GetOrdinal("Check3Default"))), oData("Check3Default"), False)


            ' These two flags have no associated caption, so only the flag itself is loaded.
            objReportParameters.bShowClientExtraDetails = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowClientExtraDetails"))), oData("ShowClientExtraDetails"), False)
            objReportParameters.bShowMatterExtraDetails = IIf(Not (oData.IsDBNull(oData.GetOrdinal("ShowMatterExtraDetails"))), oData("ShowMatterExtraDetails"), False)

        End If

        ' Closing the reader frees the connection for the caller's next command. Setting the
        ' variable to Nothing afterwards has no effect on the connection.
        oData.Close()
        oData = Nothing
        ' True is returned both when a row was loaded and when spReportLoad returned no row, so
        ' the return value alone does not show whether the ID was found.
        Return True
    End Function


#End Region

End Class
