' Drives a parameter-driven report selection screen from the shared objReportParameters object.
' SetupForm reads its show flags and captions to show or hide each filter panel, label the
' controls, clear inputs and pick default radio choices. It also writes some defaults, such as
' iSortBy and iRad2, back into the object. On Save, PopulateParameterValues copies the values from
' the visible controls into the same object. btnSave_Click then runs any preprocessing, works out
' the final report file name from cheque formats, check-box redirects and group-by redirects, and
' hands every selection plus the configured connection details to a clsReport2003, which shows the
' report. The detailed client balances case instead opens a ledger card and stops there.
Imports ReportsLib
Imports ICSharpCode
Imports System.IO
Imports System.Windows.Forms
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Private Sub SetupForm()
        bLoading = False
        With objReportParameters

            'Set visibility of selection filters
            'INCL99 change to setup the from screen values, rather than in labels.setCaptions
            pnlNominal.Visible = .bShowNominalSelection

            ' When both a current nominal and a default nominal are set, the default is assigned
            ' second and wins. For example, sNominal "4000" with sNominalDefault "1200" leaves the
            ' lookup showing "1200".
            If .bShowNominalSelection Then
                lblNominalCaption.Text = .sNominalCaption
                If .sNominal <> vbNullString Then
                    lupNominal.Value = .sNominal
                End If
                If .sNominalDefault <> vbNullString Then
                    lupNominal.Value = .sNominalDefault
                End If
            End If

            ' The range captions are set whether or not the panel is shown, and the from/to
            ' nominal lookups are not cleared here as the other range lookups are.
            pnlNominalRange.Visible = .bShowNominalRange
            lblFromNominalCaption.Text = .sFromNominalCaption
            lblToNominalCaption.Text = .sToNominalCaption

            pnlDateRange.Visible = .bShowDateRange

            ' Both date pickers are reset on every setup. With bHideFromDate set, only the To date
            ' is shown, but PopulateParameterValues still copies dteNFromDate.DateValue into
            ' dFrom.
            If .bShowDateRange Then
                lblFromDateCaption.Text = .sFromDateCaption
                lblToDateCaption.Text = .sToDateCaption
                'reset the dates to blank
                dteNFromDate.Reset()
                dteNToDate.Reset()

                lblFromDateCaption.Visible = (.bHideFromDate = False)
                dteNFromDate.Visible = (.bHideFromDate = False)

            End If

            pnlSortby.Visible = .bShowSortBy
            If .bShowSortBy Then

                radSortby1.Text = .sSortBy1Caption
                radSortby2.Text = .sSortBy2Caption
                radSortby3.Text = .sSortBy3Caption

                ' The first two sort options are always visible inside the panel; the third
                ' appears only when it has a caption.
                radSortby3.Visible = IIf(.sSortBy3Caption <> vbNullString, True, False)

                ' Only a default of 2 is recognised. Any other value, including 3 or 0, selects
                ' option 1. For example, iSortByDefault 3 checks radSortby1, sets iSortBy to 1 and
                ' sets sOrderType to sSortBy1Caption. btnSave_Click later maps iSortBy to a sort
                ' expression.
                Select Case .iSortByDefault
                    Case 2
                        radSortby2.Checked = True
                        .sOrderType = .sSortBy2Caption
                        .iSortBy = 2
                    Case Else
                        radSortby1.Checked = True
                        .sOrderType = .sSortBy1Caption
                        .iSortBy = 1
                End Select

            End If

            pnlClientType.Visible = .bShowClientTypeSelection
            If .bShowClientTypeSelection Then
                lblClientTypeCaption.Text = .sClientTypeCaption
            End If

            pnlMatterType.Visible = .bShowMatterTypeSelection
            If .bShowMatterTypeSelection Then
                lblMatterTypeCaption.Text = .sMatterTypeCaption
                ' Clearing the lookup on each setup means PopulateParameterValues reads an empty
                ' string unless the user picks a value.
                lupMatterType.Value = ""
            End If

            pnlMatterSubtype.Visible = .bShowMatterSubTypeSelection
            If .bShowMatterSubTypeSelection Then
                lblMatterSubtypeCaption.Text = .sMatterSubTypeCaption
                lupMatterSubtype.Value = ""
            End If

            pnlClientRange.Visible = .bShowClientRange

            If .bShowClientRange Then
                lblFromClientCaption.Text = .sFromClientCaption
                lblToClientCaption.Text = .sToClientCaption
                ' Both client pickers start blank, so an untouched range reaches the report as two
                ' empty strings.
                ctlFromClient.Client = ""
                ctlToClient.Client = ""
            End If

            pnlMatterRange.Visible = .bShowMatterRange

            If .bShowMatterRange Then
                lblFromMatterCaption.Text = .sFromMatterCaption
                lblToMatterCaption.Text = .sToMatterCaption
            End If

            ' Captions and default ticks are applied even when a check panel is hidden.
            ' PopulateParameterValues reads a box only when it is shown, so a hidden box leaves
            ' its bCheckNValue as it already was.
            pnlCheck1.Visible = .bShowCheck1
            chkCheck1.Text = .sCheck1Caption
            chkCheck1.Checked = .bCheck1Default

            pnlCheck2.Visible = .bShowCheck2
            chkCheck2.Text = .sCheck2Caption
            chkCheck2.Checked = .bCheck2Default

            pnlCheck3.Visible = .bShowCheck3
            chkCheck3.Text = .sCheck3Caption
            chkCheck3.Checked = .bCheck3Default

            pnlFeeEarnerRange.Visible = .bShowFeeEarnerRange

            If .bShowFeeEarnerRange Then
                lblFromFeeEarnerCaption.Text = .sFromFeeEarnerCaption
                lblToFeeEarnerCaption.Text = .sToFeeEarnerCaption

                ' Both fee earner lookups are blanked, matching the other single and range lookups
                ' cleared in this method.
                lupFromFeeEarner.Value = ""
                lupToFeeEarner.Value = ""
            End If

            pnlFeeEarner.Visible = .bShowFeeEarnerSelection

            If .bShowFeeEarnerSelection Then
                lblFeeEarner.Text = .sFeeEarnerCaption
                lupFeeEarner.Value = ""
            End If

            pnlStaffRange.Visible = .bShowStaffRange
            If .bShowStaffRange Then
                lblFromStaffCaption.Text = .sFromStaffCaption
                lblToStaffCaption.Text = .sToStaffCaption
            End If

            pnlStaff.Visible = .bShowStaffSelection
            If .bShowStaffSelection Then
                lblStaffCaption.Text = .sStaffCaption
            End If

            pnlRefRange.Visible = .bShowRefRange
            If .bShowRefRange Then
                lblFromRefCaption.Text = .sFromRefCaption
                lblToRefCaption.Text = .sToRefCaption
                ' The reference range text boxes are emptied here, and PopulateParameterValues
                ' copies their raw text with no defaulting.
                txtFromRef.Text = ""
                txtToRef.Text = ""
            End If

            pnlOutlayAnalysis.Visible = .bShowOutlayAnalysisSelection
            If .bShowOutlayAnalysisSelection Then
                lblOutlayAnalysisCaption.Text = .sOutlayAnalysisCaption
            End If

            pnlBankAccount.Visible = .bShowBankAccountSelection
            If .bShowBankAccountSelection Then
                lblBankAccountCaption.Text = .sBankAccountCaption
                lupBankAccount.Value = ""
            End If

            pnlSupplierRange.Visible = .bShowSupplierRange
            If .bShowSupplierRange Then
                lblFromSupplierCaption.Text = .sFromSupplierCaption
                lblToSupplierCaption.Text = .sToSupplierCaption
                lupFromSupplier.Value = ""
                lupToSupplier.Value = ""
            End If

            pnlNominalCat.Visible = .bShowNominalCategorySelection
            If .bShowNominalCategorySelection Then
                lblNominalCatCaption.Text = .sNominalCategoryCaption
            End If

            ' Option 1 is re-checked on every setup. PopulateParameterValues reads radGroupby2
            ' even when this panel is hidden, so iGroupBy stays 1 unless option 2 was chosen.
            pnlGroupby.Visible = .bShowGroupBy
            If .bShowGroupBy Then
                radGroupby1.Text = .sGroupBy1Caption
                radGroupby2.Text = .sGroupBy2Caption
                radGroupby1.Checked = True
            End If

            pnlSupplier.Visible = .bShowSupplierSelection
            If .bShowSupplierSelection Then
                lblSupplier.Text = .sSupplierCaption
                lupSupplier.Value = ""
            End If

            pnlTransNoRange.Visible = .bShowTransNoRange
            If .bShowTransNoRange Then
                lblFromTransNoCaption.Text = .sFromTransNoCaption
                lblToTransNoCaption.Text = .sToTransNoCaption
            End If

            pnlAmountRange.Visible = .bShowAmountRange
            If .bShowAmountRange Then

                lblFromAmountCaption.Text = .sFromAmountCaption
                lblToAmountCaption.Text = .sToAmountCaption

                'set the from visibility
                lblFromAmountCaption.Visible = (.bHideFromAmount = False)
                ' As with the date range, hiding the From amount does not stop
                ' PopulateParameterValues reading curFromAmount into fFromAmount.
                curFromAmount.Visible = (.bHideFromAmount = False)

            End If

            pnlBudgetMthNo.Visible = .bShowBudgetMthNo
            If .bShowBudgetMthNo Then
                lblBudgetMthNoCaption.Text = .sBudgetMthNoCaption
            End If

            pnlYEPractice.Visible = .bShowYEPractice
            If .bShowYEPractice Then
                lblYEPracticeCaption.Text = .sYEPracticeCaption
            End If

            pnlCutoffLimit.Visible = .bShowCutoffLimit
            If .bShowCutoffLimit Then
                lblCutoffLimitCaption.Text = .sCutoffLimitCaption
                ' The limit box is prefilled from the 3RDPARTYLIMIT system setting, and the text
                ' is parsed with Val on save.
                txtCutoffLimit.Text = gobjSystemSettings("3RDPARTYLIMIT").StringValue
            End If

            ' In each radio group, an option is visible only when its caption is non-empty. The
            ' default index accepts 2 or 3 and anything else selects option 1. This group, like
            ' group 3, only sets the controls and stores nothing back in objReportParameters.
            pnlRad1.Visible = .bShowRad1
            lblRad1Heading.Text = .sRad1Heading
            Rad1Caption1.Visible = IIf(.sRad1Caption1 <> vbNullString, True, False)
            Rad1Caption1.Text = .sRad1Caption1
            Rad1Caption2.Visible = IIf(.sRad1Caption2 <> vbNullString, True, False)
            Rad1Caption2.Text = .sRad1Caption2
            Rad1Caption3.Visible = IIf(.sRad1Caption3 <> vbNullString, True, False)
            Rad1Caption3.Text = .sRad1Caption3
            Select Case .iRad1Default
                Case 2
                    Rad1Caption2.Checked = True
                Case 3
                    Rad1Caption3.Checked = True
                Case Else
                    Rad1Caption1.Checked = True
            End Select

            'Radio button 2

            pnlRad2.Visible = .bShowRad2
            lblRad2Heading.Text = .sRad2Heading
            Rad2Caption1.Visible = IIf(.sRad2Caption1 <> vbNullString, True, False)
            Rad2Caption1.Text = .sRad2Caption1
            Rad2Caption2.Visible = IIf(.sRad2Caption2 <> vbNullString, True, False)
            Rad2Caption2.Text = .sRad2Caption2
            Rad2Caption3.Visible = IIf(.sRad2Caption3 <> vbNullString, True, False)
            Rad2Caption3.Text = .sRad2Caption3
            ' Unlike groups 1 and 3, group 2 records its default in iRad2, which btnSave_Click
            ' forwards for report ID 36.
            Select Case .iRad2Default
                Case 2
                    Rad2Caption2.Checked = True
                    .iRad2 = 2
                Case 3
                    Rad2Caption3.Checked = True
                    .iRad2 = 3
                Case Else
                    Rad2Caption1.Checked = True
                    .iRad2 = 1
            End Select

            'Radio button 3


            pnlRad3.Visible = .bShowRad3
            lblRad3Heading.Text = .sRad3Heading
            Rad3Caption1.Visible = IIf(.sRad3Caption1 <> vbNullString, True, False)
            Rad3Caption1.Text = .sRad3Caption1
            Rad3Caption2.Visible = IIf(.sRad3Caption2 <> vbNullString, True, False)
            Rad3Caption2.Text = .sRad3Caption2
            Rad3Caption3.Visible = IIf(.sRad3Caption3 <> vbNullString, True, False)
            Rad3Caption3.Text = .sRad3Caption3
            ' Same defaulting as group 1: a value of 0 or 4, for example, checks Rad3Caption1.
            Select Case .iRad3Default
                Case 2
                    Rad3Caption2.Checked = True
                Case 3
                    Rad3Caption3.Checked = True
                Case Else
                    Rad3Caption1.Checked = True
            End Select

            pnlClientExtraDetails.Visible = .bShowClientExtraDetails
            pnlMatterExtraDetails.Visible = .bShowMatterExtraDetails

            ' This runs after the date, reference and amount panels were set above. It overrides
            ' them so that only the single client or matter selection remains, so it has to stay
            ' last. For example, bShowDateRange True with bShowClientExtraDetails True ends with
            ' pnlDateRange hidden.
            If pnlClientExtraDetails.Visible Or pnlMatterExtraDetails.Visible Then
                'we only need to see the single client or single matter selection
                pnlDateRange.Visible = False
                pnlRefRange.Visible = False
                pnlAmountRange.Visible = False
            End If

        End With


    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click

        ' blnReportOK is only assigned inside the preprocessing branch below, and is only tested
        ' there.
        Dim blnReportOK As Boolean
        Dim strReportsLibrary As String = String.Empty
        Dim strServer As String
        Dim strDatabase As String
        Dim strUserID As String = String.Empty
        Dim strPassword As String
        Dim strReportScale As String = String.Empty
        Dim strZoom As String = String.Empty

        strReportsLibrary = String.Empty
        strServer = String.Empty
        strDatabase = String.Empty
        strUserID = String.Empty
        strPassword = String.Empty
        strReportScale = String.Empty
        strZoom = String.Empty

        ' Both VAT analysis preprocess types ask for confirmation before anything else runs. Any
        ' answer other than OK returns with no preprocessing and no report.
        If objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSIS Or objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSISBYCASHREC Then
            Dim sMessage As String = "Vat Analysis Report should typically be run after Sale Allocations is complete from within the Accounts -> Office Accounts menu." & vbNewLine & vbNewLine & _
                                    "To proceed opening the report press OK, otherwise press cancel."
            If MessageBox.Show(sMessage, "Sale Allocations", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
        End If

        ' Connection, scale and zoom come from the configuration settings, not from the report
        ' parameters.
        strReportsLibrary = gobjConfigSettings.sReportLibrary
        strServer = gobjConfigSettings.sReportServer
        strDatabase = gobjConfigSettings.sReportDatabase
        strUserID = gobjConfigSettings.sReportUserID
        strPassword = gobjConfigSettings.sReportPassword
        strReportScale = gobjConfigSettings.sReportScale
        strZoom = gobjConfigSettings.sReportZoom

        ' The library path is later joined directly to the file name with no separator added, so
        ' the configured value must carry its own trailing separator.
        If strReportsLibrary = vbNullString Then
            clsMessage.ShowError("An unexpected error has been encountered", "Cannot find Reports Library")
            Exit Sub
        End If

        ' These two guards return silently with no message and before the wait cursor is set.
        If objReportParameters Is Nothing Then
            Exit Sub
        End If

        If objReportParameters.sReportFileName = vbNullString Then
            Exit Sub
        End If

        ' Control values must be copied into objReportParameters first, because dbReportPrep
        ' receives that object and every later step reads from it.
        PopulateParameterValues()

        Dim rfsReportFileSelection As ReportsLib.clsReport2003

        rfsReportFileSelection = New ReportsLib.clsReport2003

        rfsReportFileSelection.sReportFileName = objReportParameters.sReportFileName

        ' Each return after this point resets the cursor to Default before leaving.
        Me.Cursor = Cursors.WaitCursor

        ' A zero preprocess type skips this block. Cheque types only adjust the file name and
        ' printer details, while any other non-zero type runs dbReportPrep.
        If objReportParameters.iPreProcess <> 0 Then
            If objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_OFFICECHEQUES Then

                blnReportOK = True

                'CHEQUE2 to CHEQUE6 are the additional cheque stationary formats they do not
                'require any pre-processing but the appropriate report format will be called and save the client
                'workingheadid as its known to the report and before the report is called

                If gobjSystemSettings("OFFICECHEQUEFORMAT").NumericValue > 1 Then
                    ' Formats above 1 append the format number to the file name. For example,
                    ' format 3 turns a file name X into X3; format 1 keeps X.
                    rfsReportFileSelection.sReportFileName = rfsReportFileSelection.sReportFileName & gobjSystemSettings("OFFICECHEQUEFORMAT").NumericValue
                End If

                ' Only format 6 also passes an upper-cased printer name and paper size from system
                ' settings, for office cheques here and for client cheques in the branch below.
                If gobjSystemSettings("OFFICECHEQUEFORMAT").NumericValue = 6 Then
                    rfsReportFileSelection.sOfficeAcntPrinterName = gobjSystemSettings("OFFICECHEQUEPRINTERNAME").StringValue.ToUpper
                    rfsReportFileSelection.sOfficeAcntPrintPaperSize = gobjSystemSettings("OFFICECHEQUEPRINTPAPERSIZE").StringValue.ToUpper
                End If

            ElseIf objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTCHEQUES Then
                blnReportOK = True
                'CHEQUE2 to CHEQUE6 are the additional cheque stationary formats they do not
                'require any pre-processing but the appropriate report format will be called and save the client
                'workingheadid as its known to the report and before the report is called
                If gobjSystemSettings("CLIENTCHEQUEFORMAT").NumericValue > 1 Then
                    Dim sCheckfile As String = rfsReportFileSelection.sReportFileName & gobjSystemSettings("CLIENTCHEQUEFORMAT").NumericValue
                    rfsReportFileSelection.sReportFileName = rfsReportFileSelection.sReportFileName & gobjSystemSettings("CLIENTCHEQUEFORMAT").NumericValue
                End If
                If gobjSystemSettings("CLIENTCHEQUEFORMAT").NumericValue = 6 Then
                    rfsReportFileSelection.sClientAcntPrinterName = gobjSystemSettings("CLIENTCHEQUEPRINTERNAME").StringValue.ToUpper
                    rfsReportFileSelection.sClientAcntPrintPaperSize = gobjSystemSettings("CLIENTCHEQUEPRINTPAPERSIZE").StringValue.ToUpper
                End If

            Else

                ' The preprocessing result decides whether the report may run; False leads to the
                ' error below.
                blnReportOK = dbReportPrep(objReportParameters)

            End If

            If blnReportOK = False Then
                Me.Cursor = Cursors.Default
                Call clsMessage.ShowError("Action failed", "Report preprocessing did not complete successfully.")
                Exit Sub
            End If

            ' For VAT analysis, sales use the fixed "I" type and purchases take the VATPURCHASES
            ' system setting.
            If objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSIS Or objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_VATANALYSISBYCASHREC Then
                'vat analysis report needs to know which %tage to use (office(input) or client(output) deppending on what type of vat analysis report is being ruin.
                rfsReportFileSelection.sSalesVatType = "I" ' pass "I" to the reports so it knows the default percentage ID to use.
                rfsReportFileSelection.sPurchasesVatType = gobjSystemSettings("VATPURCHASES").StringValue
            End If

        End If
        ' This test sits outside the preprocessing block and runs after it. For detailed client
        ' balances it opens ledgermatter1.rpt from the library for the group session and the To
        ' date, then returns without using the clsReport2003 built above.
        If objReportParameters.iPreProcess = enumREPORTPREPROCESS.enumREPORTPREPROCESS_CLIENTBALANCESDETAILED Then
            Dim rdsLedgerCard As ReportsLib.clsLedgerCard
            rdsLedgerCard = New ReportsLib.clsLedgerCard(0, "", "", objReportParameters.dTo, 1, strReportsLibrary & "ledgermatter1.rpt")
            rdsLedgerCard.lGroupSessionID = objReportParameters.lGroupSessionID
            ' The ledger card must get a session ID of zero when a group session ID is given.
            rdsLedgerCard.lSessionID = 0 'must be zero if GroupSessionID is given
            rdsLedgerCard.sServer = strServer
            rdsLedgerCard.sDatabase = strDatabase
            rdsLedgerCard.sUserID = strUserID
            rdsLedgerCard.sPassword = strPassword
            rdsLedgerCard.ShowLedger()
            rdsLedgerCard = Nothing
            rfsReportFileSelection = Nothing
            Me.Cursor = Cursors.Default

            Exit Sub
        End If
        'If we have a site file then use this
        If objReportParameters.bCheck1Value = True And objReportParameters.bCheck2Value = True And objReportParameters.bCheck3Value = True And objReportParameters.sCheck123Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck123Redirect
        ElseIf objReportParameters.bCheck1Value = True And objReportParameters.bCheck2Value = True And objReportParameters.sCheck12Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck12Redirect
        ElseIf objReportParameters.bCheck2Value = True And objReportParameters.bCheck3Value = True And objReportParameters.sCheck23Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck23Redirect
        ElseIf objReportParameters.bCheck1Value = True And objReportParameters.bCheck3Value = True And objReportParameters.sCheck13Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck13Redirect
        ElseIf objReportParameters.bCheck1Value = True And objReportParameters.sCheck1Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck1Redirect
        ElseIf objReportParameters.bCheck2Value = True And objReportParameters.sCheck2Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck2Redirect
        ElseIf objReportParameters.bCheck3Value = True And objReportParameters.sCheck3Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck3Redirect
            ' check if sign off specification report has been selected
        ElseIf objReportParameters.lID = 36 And Rad1Caption2.Checked = True And objReportParameters.sCheck3Redirect <> vbNullString Then
            rfsReportFileSelection.sReportFileName = objReportParameters.sCheck3Redirect
        End If

        ' iRad2 is passed to the report only for report ID 36.
        If objReportParameters.lID = 36 Then
            rfsReportFileSelection.iRad2 = objReportParameters.iRad2
        End If

        ' The group-by redirect is applied after the check-box redirects, so it overrides them
        ' when option 2 is chosen and a redirect is set.
        If objReportParameters.iGroupBy = 2 Then
            If objReportParameters.sGroupByRedirect <> vbNullString Then
                rfsReportFileSelection.sReportFileName = objReportParameters.sGroupByRedirect
            End If
        End If
        ' The full path is library plus file name plus ".rpt". For example, a library "R\" and
        ' name "X" give "R\X.rpt".
        rfsReportFileSelection.sReportFullFilename = strReportsLibrary & rfsReportFileSelection.sReportFileName & ".rpt"
        rfsReportFileSelection.sReportCaption = objReportParameters.sReportCaption

        rfsReportFileSelection.sServer = strServer
        rfsReportFileSelection.sDatabase = strDatabase
        rfsReportFileSelection.sUserID = strUserID
        rfsReportFileSelection.sPassword = strPassword

        ' Each filter is passed together with its show flag, so the report can tell which values
        ' apply. A hidden filter still carries whatever objReportParameters held.
        rfsReportFileSelection.bShowBankAccountSelection = objReportParameters.bShowBankAccountSelection
        rfsReportFileSelection.sBankAccount = objReportParameters.sBankAccount
        rfsReportFileSelection.bShowDateRange = objReportParameters.bShowDateRange
        rfsReportFileSelection.dFrom = objReportParameters.dFrom
        rfsReportFileSelection.dTo = objReportParameters.dTo

        rfsReportFileSelection.bShowRefRange = objReportParameters.bShowRefRange
        rfsReportFileSelection.sFromRef = objReportParameters.sFromRef
        rfsReportFileSelection.sToRef = objReportParameters.sToRef

        rfsReportFileSelection.bShowSupplierRange = objReportParameters.bShowSupplierRange
        rfsReportFileSelection.sFromSupplier = objReportParameters.sFromSupplier
        rfsReportFileSelection.sToSupplier = objReportParameters.sToSupplier

        rfsReportFileSelection.bShowClientRange = objReportParameters.bShowClientRange
        rfsReportFileSelection.sFromClient = objReportParameters.sFromClient
        rfsReportFileSelection.sToClient = objReportParameters.sToClient

        rfsReportFileSelection.bShowMatterRange = objReportParameters.bShowMatterRange
        rfsReportFileSelection.sFromMatter = objReportParameters.sFromMatter
        rfsReportFileSelection.sToMatter = objReportParameters.sToMatter

        rfsReportFileSelection.bShowNominalSelection = objReportParameters.bShowNominalSelection
        rfsReportFileSelection.sNominal = objReportParameters.sNominal

        'INCL99 nominal range
        rfsReportFileSelection.bShowNominalRange = objReportParameters.bShowNominalRange
        rfsReportFileSelection.sFromNominal = objReportParameters.sFromNominal
        rfsReportFileSelection.sToNominal = objReportParameters.sToNominal

        rfsReportFileSelection.bShowNominalCatSelection = objReportParameters.bShowNominalCategorySelection
        rfsReportFileSelection.sNominalCat = objReportParameters.sNominalCategory

        rfsReportFileSelection.bSupplierSelection = objReportParameters.bShowSupplierSelection
        rfsReportFileSelection.sSupplier = objReportParameters.sSupplier

        rfsReportFileSelection.bShowStaffSelection = objReportParameters.bShowStaffSelection
        rfsReportFileSelection.sStaff = objReportParameters.sStaff
        rfsReportFileSelection.bShowStaffRange = objReportParameters.bShowStaffRange
        rfsReportFileSelection.sFromStaff = objReportParameters.sFromStaff
        rfsReportFileSelection.sToStaff = objReportParameters.sToStaff

        rfsReportFileSelection.bShowFeeEarnerSelection = objReportParameters.bShowFeeEarnerSelection
        rfsReportFileSelection.sFeeEarner = objReportParameters.sFeeEarner

        rfsReportFileSelection.bShowClientTypeSelection = objReportParameters.bShowClientTypeSelection
        rfsReportFileSelection.sClientType = objReportParameters.sClientType

        rfsReportFileSelection.bShowMatterTypeSelection = objReportParameters.bShowMatterTypeSelection
        rfsReportFileSelection.sMatterType = objReportParameters.sMatterType

        rfsReportFileSelection.bShowMatterSubtypeSelection = objReportParameters.bShowMatterSubTypeSelection
        rfsReportFileSelection.sMatterSubtype = objReportParameters.sMatterSubType

        rfsReportFileSelection.bShowOutlayAnalysisSelection = objReportParameters.bShowOutlayAnalysisSelection
        rfsReportFileSelection.sOutlayAnalysis = objReportParameters.sOutlayAnalysis

        rfsReportFileSelection.bShowFeeEarnerRange = objReportParameters.bShowFeeEarnerRange
        rfsReportFileSelection.sFromFeeEarner = objReportParameters.sFromFeeEarner
        rfsReportFileSelection.sToFeeEarner = objReportParameters.sToFeeEarner

        rfsReportFileSelection.bShowAmountRange = objReportParameters.bShowAmountRange
        rfsReportFileSelection.fFromAmount = objReportParameters.fFromAmount
        rfsReportFileSelection.fToAmount = objReportParameters.fToAmount

        ' The check flags are copied only when the box is shown; otherwise clsReport2003 keeps its
        ' own values for them.
        If objReportParameters.bShowCheck1 = True Then
            rfsReportFileSelection.bShowCheck1 = objReportParameters.bShowCheck1
            rfsReportFileSelection.bCheck1 = objReportParameters.bCheck1Value
        End If

        If objReportParameters.bShowCheck2 = True Then
            rfsReportFileSelection.bSHowCheck2 = objReportParameters.bShowCheck2
            rfsReportFileSelection.bCheck2 = objReportParameters.bCheck2Value
        End If

        If objReportParameters.bShowCheck3 = True Then
            rfsReportFileSelection.bShowCheck3 = objReportParameters.bShowCheck3
            rfsReportFileSelection.bCheck3 = objReportParameters.bCheck3Value
        End If

        rfsReportFileSelection.bShowTransNoRange = objReportParameters.bShowTransNoRange
        rfsReportFileSelection.lFromTransNo = objReportParameters.lFromTransNo
        rfsReportFileSelection.lToTransNo = objReportParameters.lToTransNo

        'Set CutOffLimit for Report
        rfsReportFileSelection.bShowCutOffLimit = objReportParameters.bShowCutoffLimit
        rfsReportFileSelection.fCutOffLimit = objReportParameters.fCutoffLimit


        rfsReportFileSelection.sOrderType = objReportParameters.sOrderType

        ' An iSortBy outside 1 to 3 leaves sSortbyExpression unset on the report object.
        If objReportParameters.iSortBy = 1 Then
            rfsReportFileSelection.sSortbyExpression = objReportParameters.sSortBy1Expression
        ElseIf objReportParameters.iSortBy = 2 Then
            rfsReportFileSelection.sSortbyExpression = objReportParameters.sSortBy2Expression
        ElseIf objReportParameters.iSortBy = 3 Then
            rfsReportFileSelection.sSortbyExpression = objReportParameters.sSortBy3Expression
        End If

        rfsReportFileSelection.sScale = strReportScale
        rfsReportFileSelection.sZoom = strZoom

        ' The report is shown only after every property above is set, because all of them feed
        ' this call.
        rfsReportFileSelection.ShowReport()

        ' Pending window messages are processed before the cursor returns to normal.
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' When the form loads, fills the matter and client extra-detail field tables through their
    ''' table adapters.
    ''' </summary>
    Private Sub frmReports_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        MATTEREXTRADETAILFIELDSTableAdapter.Fill(Me.DsMatterExtraDetails2.MATTEREXTRADETAILFIELDS)
        CLIENTEXTRADETAILFIELDSTableAdapter.Fill(Me.DsClentExtraDetailFields.CLIENTEXTRADETAILFIELDS)
    End Sub

    ''' <summary>
    ''' Copies the user's entries from the controls into objReportParameters. Each section is read
    ''' only when its show flag is set, so hidden sections keep their previous values. The group-by
    ''' radio is the one choice read unconditionally.
    ''' </summary>
    Private Sub PopulateParameterValues()

        With objReportParameters

            If .bShowDateRange Then
                ' DateValue is read from both pickers even when the From picker was hidden by
                ' bHideFromDate.
                .dFrom = dteNFromDate.DateValue
                .dTo = dteNToDate.DateValue
            End If

            If .bShowRefRange Then
                .sFromRef = txtFromRef.Text
                .sToRef = txtToRef.Text
            End If

            If .bShowNominalSelection Then
                .sNominal = lupNominal.Value
            End If

            'INCL99 nominal range
            If .bShowNominalRange Then
                .sFromNominal = lupFromNominal.Value
                .sToNominal = lupToNominal.Value
            End If

            If .bShowBankAccountSelection Then
                .sBankAccount = lupBankAccount.Value
            End If

            If .bShowNominalCategorySelection Then
                .sNominalCategory = lupNominalCat.Value
            End If

            If .bShowSupplierSelection Then
                .sSupplier = lupSupplier.Value
            End If
            If .bShowSupplierRange Then
                .sFromSupplier = lupFromSupplier.Value
                .sToSupplier = lupToSupplier.Value
            End If
            If .bShowAmountRange Then
                .fFromAmount = curFromAmount.Value
                .fToAmount = curToAmount.Value
            End If

            If .bShowClientRange Then
                .sFromClient = ctlFromClient.Client
                .sToClient = ctlToClient.Client

            End If

            If .bShowMatterRange Then
                ' The matter range comes from plain text boxes; unlike the transaction range, it
                ' is not parsed or defaulted.
                .sFromMatter = txtFromMatter.Text
                .sToMatter = txtToMatter.Text

            End If

            If .bShowCheck1 Then
                .bCheck1Value = chkCheck1.Checked
            End If

            If .bShowCheck2 Then
                .bCheck2Value = chkCheck2.Checked
            End If

            If .bShowCheck3 Then
                .bCheck3Value = chkCheck3.Checked
            End If

            ' The group-by choice is read even when the group-by panel is hidden, and then
            ' radGroupby1 stays checked from SetupForm.
            If radGroupby2.Checked Then
                .iGroupBy = 2
            Else
                .iGroupBy = 1
            End If

            If .bShowTransNoRange Then
                ' Val reads the leading numeric part of the text, so blank or non-numeric entries
                ' become 0, and "12abc" becomes 12.
                .lFromTransNo = Val(txtFromTransNo.Text)
                .lToTransNo = Val(txtToTransNo.Text)

                ' Zero means "no limit", so the range is widened to its ends. For example, From ""
                ' and To "250" give 1 to 250, and both blank give 1 to 99999999.
                If .lFromTransNo = 0 Then
                    .lFromTransNo = 1
                End If
                If .lToTransNo = 0 Then
                    .lToTransNo = 99999999
                End If

            End If

            If .bShowBudgetMthNo Then
                ' The budget month uses the same Val parsing, so a blank entry becomes 0 with no
                ' defaulting.
                .iBudgetMthNo = Val(txtBudgetMthNo.Text)
            End If

            If .bShowYEPractice Then
                .dYEPractice = dteYEPractice.Value
            End If

            If .bShowCutoffLimit Then
                ' The cutoff is parsed with Val, so "250.50" gives 250.5 and a blank box gives 0.
                .fCutoffLimit = Val(txtCutoffLimit.Text)
            End If

            If .bShowFeeEarnerRange Then
                .sFromFeeEarner = lupFromFeeEarner.Value
                .sToFeeEarner = lupToFeeEarner.Value
            End If

            If .bShowFeeEarnerSelection Then
                .sFeeEarner = lupFeeEarner.Value
            End If

            If .bShowClientTypeSelection Then
                .sClientType = lupClientType.Value
            End If

            If .bShowMatterTypeSelection Then
                .sMatterType = lupMatterType.Value
            End If

            If .bShowMatterSubTypeSelection Then
                .sMatterSubType = lupMatterSubtype.Value
            End If

            If .bShowOutlayAnalysisSelection Then
                .sOutlayAnalysis = lupOutlayAnalysis.Value
            End If

            ' The staff range, like the other lookup ranges, is copied as two raw lookup values
            ' with no ordering check.
            If .bShowStaffRange Then
                .sFromStaff = lupFromStaff.Value
                .sToStaff = lupToStaff.Value
            End If

            If .bShowStaffSelection Then
                .sStaff = lupStaff.Value
            End If

        End With

    End Sub

    Private Sub pnlFeeEarnerRange_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles pnlFeeEarnerRange.Paint

    End Sub

    Private Sub FlowLayoutPanel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub
End Class
