' Shows Crystal Reports documents in a form that hosts CrystalReportViewer2. A caller passes a
' clsReport2003 or clsLedgerCard object to one of the Load methods. That method loads the report
' file, points every table at the caller's server and database, pushes the chosen parameter values
' and binds the result to the viewer. LoadReport and LoadLedgerCard build a ReportDocument, while
' the Old variants give the viewer a file path plus its own logon and parameter collections. The
' viewer's Load handler puts a replacement export button on the toolbar that calls
' ExportButton_Click, and the print and export handlers both read the document back from
' ReportSource. Closing the form detaches and disposes that document.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Holds one report at a time: whichever Load method ran last decides what
''' CrystalReportViewer2.ReportSource refers to, and the print, export and close handlers all work
''' on that shared value.
''' </summary>
Public Class frmReport

    Public SetParameterValue
    ''' <summary>
    ''' Works in a fixed order: load the file, rebind table logons and locations, apply each
    ''' parameter whose flag or value is set, optionally rebind a sort field, attach the document to
    ''' the viewer, set scale and zoom, pick a printer for two named reports, then show the form.
    ''' Several range defaults and the stripped sort expression are written back into objReport2003,
    ''' so the call changes the caller's object and a second call with the same object can behave
    ''' differently.
    ''' </summary>
    Public Sub LoadReport(ByVal objReport2003 As clsReport2003)

        ' Once this document is assigned to ReportSource the viewer holds it, and
        ' frmReport_FormClosed closes and disposes it, so it stays open for as long as the form is
        ' showing.
        Dim doReportDocument As New ReportDocument
        Dim loTLI As New CrystalDecisions.Shared.TableLogOnInfo
        Dim loCI As New CrystalDecisions.Shared.ConnectionInfo
        Dim sLocation As String
        Dim logonInfo As CrystalDecisions.Shared.TableLogOnInfo

        With objReport2003

            Me.Text = .sReportCaption
            ' The file must be loaded before the table and parameter steps below, because both
            ' walk collections that are only filled once the .rpt file has been read.
            doReportDocument.Load(.sReportFullFilename)

            ' This single ConnectionInfo is shared by every table in the loop below, so all tables
            ' end up on the same server, database and credentials, whatever each one had in the
            ' saved report.
            Dim crConnectionInfo As CrystalDecisions.Shared.ConnectionInfo
            crConnectionInfo = New CrystalDecisions.Shared.ConnectionInfo()
            With crConnectionInfo
                .ServerName = objReport2003.sServer
                .DatabaseName = objReport2003.sDatabase
                .UserID = objReport2003.sUserID
                .Password = objReport2003.sPassword
            End With

            Dim table As Table

            ' Each table's own LogOnInfo is kept and only its ConnectionInfo is swapped.
            ' ApplyLogOnInfo then pushes the changed logon back to the table, so a change to the
            ' fetched object takes effect only through that call.
            For Each table In doReportDocument.Database.Tables
                logonInfo = table.LogOnInfo
                logonInfo.ConnectionInfo = crConnectionInfo
                table.ApplyLogOnInfo(logonInfo)

                ' Keeps only the part of the old location after its last dot and puts the caller's
                ' database and dbo in front of it. For example, a location of OldDb.dbo.Invoices
                ' with sDatabase NewDb becomes NewDb.dbo.Invoices. A location with no dot gives
                ' LastIndexOf -1, so the whole name is kept: Invoices becomes NewDb.dbo.Invoices.
                sLocation = crConnectionInfo.DatabaseName & ".dbo." & table.Location.Substring(table.Location.LastIndexOf(".") + 1)
                ' If a table's location cannot be changed, the full exception text is shown in a
                ' message box and the loop carries on with the next table. The report can still
                ' open, with that table left at its old location.
                Try
                    table.Location = sLocation
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try

            Next

            ' These three variables are reused by every discrete-parameter block below. Each block
            ' assigns them again before use, so the blocks do not depend on one another's order.
            Dim parameterField As ParameterFieldDefinition
            Dim parameterValues As CrystalDecisions.Shared.ParameterValues
            Dim parameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue

            'set invoice no value
            If .lInvoiceNo > 0 Then
                ' A zero or negative lInvoiceNo leaves InvoiceNo unset. Every block in this method
                ' follows the same steps: fetch the definition by name, take its CurrentValues,
                ' add one value, then call ApplyCurrentValues. The loaded report must define a
                ' parameter with exactly the name used.
                parameterField = doReportDocument.DataDefinition.ParameterFields("InvoiceNo")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .lInvoiceNo
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set date range parameters values
            If .bShowDateRange Then
                ' Both ends of the range are inclusive. They are passed as text from
                ' DateTime.ToString, so they follow the current culture's date format rather than
                ' being typed date values.
                parameterField = doReportDocument.DataDefinition.ParameterFields("DateRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.dFrom.ToString
                    .EndValue = objReport2003.dTo.ToString
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set amount range parameters values
            If .bShowAmountRange Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("AmountRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                ' A zero upper amount is read as no upper limit. With fFromAmount 500 and
                ' fToAmount 0, the range sent is 500 to 10000000000 inclusive. The replacement is
                ' stored in objReport2003, so the caller sees fToAmount changed after the call.
                If .fToAmount = 0 Then
                    .fToAmount = 10000000000
                End If

                With arangeParameterValues
                    .StartValue = objReport2003.fFromAmount
                    .EndValue = objReport2003.fToAmount
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If


            'set ref range parameter values
            If .bShowRefRange Then
                ' For a String, a comparison with Nothing is true for both Nothing and an empty
                ' string, so a blank upper reference also gets the fixed end value. The lower end,
                ' sFromRef, gets no default and is passed exactly as it is.
                If .sToRef = Nothing Then .sToRef = "zzzz"
                parameterField = doReportDocument.DataDefinition.ParameterFields("RefRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromRef
                    .EndValue = objReport2003.sToRef
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set supplier range parameters values
            If .bShowSupplierRange Then
                ' Either missing end of the supplier range is filled with a fixed string, so the
                ' report always receives both bounds. The filled values stay in objReport2003
                ' after the call.
                If .sFromSupplier = Nothing Then .sFromSupplier = "AA"
                If .sToSupplier = Nothing Then .sToSupplier = "zzzz"
                parameterField = doReportDocument.DataDefinition.ParameterFields("SupplierRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromSupplier
                    .EndValue = objReport2003.sToSupplier
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set client range parameters values
            If .bShowClientRange Then
                ' Here a blank lower client bound becomes a single space, while LoadReportOld
                ' fills the same bound with AA. The two paths can therefore send different ranges
                ' for the same empty input.
                If .sFromClient = Nothing Then .sFromClient = " "
                If .sToClient = Nothing Then .sToClient = "zzzz"
                parameterField = doReportDocument.DataDefinition.ParameterFields("ClientRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromClient
                    .EndValue = objReport2003.sToClient
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set matter range parameters values
            If .bShowMatterRange Then
                ' Matter bounds follow the same pattern: a single space for a missing start and
                ' zzzz for a missing end, both written back into objReport2003.
                If .sFromMatter = Nothing Then .sFromMatter = " "
                If .sToMatter = Nothing Then .sToMatter = "zzzz"
                parameterField = doReportDocument.DataDefinition.ParameterFields("MatterRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromMatter
                    .EndValue = objReport2003.sToMatter
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If


            'set trans no range parameters values
            If .bShowTransNoRange Then
                ' Transaction numbers get no defaults, so both ends go to the report exactly as
                ' lFromTransNo and lToTransNo hold them, including 0 for either end.
                parameterField = doReportDocument.DataDefinition.ParameterFields("TransNoRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.lFromTransNo
                    .EndValue = objReport2003.lToTransNo
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set staff range parameters values
            If .bShowStaffRange Then
                ' The staff defaults are AAA and ZZZ in upper case, while the fee-earner block
                ' below ends at lower-case zzz. Each range uses its own fixed pair.
                If .sFromStaff = Nothing Then .sFromStaff = "AAA"
                If .sToStaff = Nothing Then .sToStaff = "ZZZ"
                parameterField = doReportDocument.DataDefinition.ParameterFields("StaffRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromStaff
                    .EndValue = objReport2003.sToStaff
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set fee earner range parameters values
            If .bShowFeeEarnerRange Then
                ' Missing fee-earner bounds are filled here. LoadReportOld sends the same range
                ' with no defaults at all.
                If .sFromFeeEarner = Nothing Then .sFromFeeEarner = "AAA"
                If .sToFeeEarner = Nothing Then .sToFeeEarner = "zzz"
                parameterField = doReportDocument.DataDefinition.ParameterFields("FeeEarnerRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromFeeEarner
                    .EndValue = objReport2003.sToFeeEarner
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If

            'set staff selection parameters values
            If .bShowStaffSelection Then
                ' Each discrete selection from here down to CutoffLimit depends only on its bShow
                ' flag. The value itself is sent unchanged, even when it is Nothing or empty.
                parameterField = doReportDocument.DataDefinition.ParameterFields("Staff")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sStaff
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set fee earner selection parameters values
            If .bShowFeeEarnerSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("FeeEarner")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sFeeEarner
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set client type selection parameters values
            If .bShowClientTypeSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("ClientType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sClientType
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If


            'set matter type selection parameters values
            If .bShowMatterTypeSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("MatterType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sMatterType
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set matter subtype selection parameters values
            If .bShowMatterSubtypeSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("MatterSubType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sMatterSubtype
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set bank account selection parameters values
            If .bShowBankAccountSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("BankAccount")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sBankAccount
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set nominal parameters values
            If .bShowNominalSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("Nominal")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sNominal
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set nominal range parameters values
            If .bShowNominalRange Then
                ' Nominal bounds default to the three-character strings 000 and 999 when blank. As
                ' with the other range defaults, the filled values stay in objReport2003.
                If .sFromNominal = Nothing Then .sFromNominal = "000"
                If .sToNominal = Nothing Then .sToNominal = "999"
                parameterField = doReportDocument.DataDefinition.ParameterFields("NominalRange")
                Dim rangeParameterValues As CrystalDecisions.Shared.ParameterValues
                rangeParameterValues = parameterField.CurrentValues
                Dim arangeParameterValues As CrystalDecisions.Shared.ParameterRangeValue
                arangeParameterValues = New CrystalDecisions.Shared.ParameterRangeValue

                With arangeParameterValues
                    .StartValue = objReport2003.sFromNominal
                    .EndValue = objReport2003.sToNominal
                    .LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                    .UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                End With

                rangeParameterValues.Add(arangeParameterValues)
                parameterField.ApplyCurrentValues(rangeParameterValues)
            End If


            'set outlay analysis parameters values
            If .bShowOutlayAnalysisSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("OutlayAnalysis")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sOutlayAnalysis
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set nominal category parameters values
            If .bShowNominalCatSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("NominalCategory")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sNominalCat
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set supplier parameters values
            If .bSupplierSelection Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("Supplier")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sSupplier
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set show check 1 parameters values
            If .bShowCheck1 Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("Check1")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                ' Check1 receives the boolean bCheck1 itself; bShowCheck1 only decides whether the
                ' parameter is set at all.
                parameterDiscreteValue.Value = .bCheck1
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set cutoff limit parameters values
            If .bShowCutOffLimit Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("CutoffLimit")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                ' fCutOffLimit is sent as a number with no default, so a flagged limit of 0
                ' reaches the report as 0.
                parameterDiscreteValue.Value = .fCutOffLimit
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set rad2 parameters values
            If .iRad2 <> Nothing Then
                ' For an integer, <> Nothing means non-zero, so Rad2 is set only when iRad2 is not
                ' 0. A value of 0 can never be sent to the report through this block.
                parameterField = doReportDocument.DataDefinition.ParameterFields("Rad2")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .iRad2
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set sales types parameters values
            If .sSalesVatType <> Nothing Then
                ' From here on the string parameters have no bShow flag. A Nothing or empty
                ' sSalesVatType, sPurchasesVatType or sOrderType skips its block, and any other
                ' text is sent as it is.
                parameterField = doReportDocument.DataDefinition.ParameterFields("SalesType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sSalesVatType
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set purchases types parameters values
            If .sPurchasesVatType <> Nothing Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("PurchasesType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sPurchasesVatType
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If

            'set order type parameters values
            If .sOrderType <> Nothing Then
                parameterField = doReportDocument.DataDefinition.ParameterFields("OrderType")
                parameterValues = parameterField.CurrentValues
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sOrderType
                parameterValues.Add(parameterDiscreteValue)
                parameterField.ApplyCurrentValues(parameterValues)
            End If


            'set sort by order if required
            If .sSortbyExpression <> Nothing Then
                ' The expression is used only if it contains a dot after its first character, in
                ' the form Table.Field with optional suffixes. If there is no dot, or the dot is
                ' at position 0, the sort saved in the report is kept.
                If .sSortbyExpression.IndexOf(".") > 0 Then
                    Dim bDescending As Boolean
                    Dim iEntry As Integer = 0

                    ' The -G suffix is checked before -E, so both are recognised only in the order
                    ' -E-G. Invoices.Amount-E-G becomes Invoices.Amount, while Invoices.Amount-G-E
                    ' leaves the field as Amount-G.
                    If .sSortbyExpression.ToString.EndsWith("-G") Then
                        ' The shortened expression is stored back into objReport2003, so calling
                        ' again with the same object no longer sees the suffix.
                        .sSortbyExpression = .sSortbyExpression.ToString.Substring(0, Len(.sSortbyExpression) - 2)
                        bDescending = True
                    Else
                        bDescending = False
                    End If

                    If .sSortbyExpression.ToString.EndsWith("-E") Then
                        .sSortbyExpression = .sSortbyExpression.ToString.Substring(0, Len(.sSortbyExpression) - 2)
                        ' With -E the change goes to the last sort field instead of the first. For
                        ' example, with three sort fields defined iEntry becomes 2; without the
                        ' suffix it stays 0.
                        iEntry = doReportDocument.DataDefinition.SortFields.Count - 1
                    End If

                    ' The table name is everything before the first dot and the field name is
                    ' everything after it. So dbo.Invoices.Amount would give table dbo and field
                    ' Invoices.Amount.
                    Dim sTable As String = .sSortbyExpression.Substring(0, .sSortbyExpression.IndexOf("."))
                    Dim sField As String = .sSortbyExpression.Substring(.sSortbyExpression.IndexOf(".") + 1)

                    ' The field name SortByField switches to the report's formula field of that
                    ' name and always replaces sort slot 0, ignoring any -E choice. Any other name
                    ' replaces slot iEntry with the named database field. The report must already
                    ' define the sort slot being replaced.
                    If sField = "SortByField" Then
                        doReportDocument.DataDefinition.SortFields(0).Field = doReportDocument.DataDefinition.FormulaFields("SortByField")
                    Else
                        doReportDocument.DataDefinition.SortFields(iEntry).Field = doReportDocument.Database.Tables(sTable).Fields(sField)
                    End If
                End If
            End If

        End With

        ' The document is attached only after every logon, parameter and sort change, so the
        ' viewer renders it with all of them in place.
        CrystalReportViewer2.ReportSource = doReportDocument
        ' Val reads the leading number in the text, so 1.5x gives 1.5 and text that does not start
        ' with a number gives 0.
        If objReport2003.sScale <> Nothing Then Me.CrystalReportViewer2.Scale(Val(objReport2003.sScale))

        ' Zoom falls back to 80 when sZoom is Nothing or empty.
        If objReport2003.sZoom <> Nothing Then
            Me.CrystalReportViewer2.Zoom(Val(objReport2003.sZoom))
        Else
            Me.CrystalReportViewer2.Zoom(80)
        End If


        'SET PRINTER !!!
        If objReport2003.sReportFileName.ToLower = "officacntprntchq6" And objReport2003.sOfficeAcntPrintPaperSize <> Nothing Or objReport2003.sReportFileName.ToLower = "clntacntprntchq6" And objReport2003.sClientAcntPrintPaperSize <> Nothing Then

            ' And binds tighter than Or in the condition above. The block therefore runs for
            ' either of the two report file names, each only when that report's own paper-size
            ' setting is non-empty. The file name is lowered before it is compared, so a
            ' mixed-case sReportFileName still matches.
            Dim printdocument1 As New System.Drawing.Printing.PrintDocument
            Dim i As Integer
            Dim ii As Integer
            Dim bfound As Boolean = False
            Dim sprinter As String
            Dim ppssize As System.Drawing.Printing.PaperSize
            Dim lppkind As Integer
            ' Installed printers are tried in the order InstalledPrinters returns them. A printer
            ' qualifies when no printer name is set for that report, or when its upper-cased name
            ' contains the configured text, so the configured name has to be given in upper case
            ' to match.
            For ii = 0 To (System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1)
                sprinter = System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(ii)
                If (objReport2003.sReportFileName.ToLower = "officacntprntchq6" AndAlso (objReport2003.sOfficeAcntPrinterName Is Nothing OrElse sprinter.ToUpper.Contains(objReport2003.sOfficeAcntPrinterName))) OrElse (objReport2003.sReportFileName.ToLower = "clntacntprntchq6" AndAlso (objReport2003.sClientAcntPrinterName Is Nothing OrElse sprinter.ToUpper.Contains(objReport2003.sClientAcntPrinterName))) Then
                    ' Setting PrinterName first is what makes PaperSizes below list this printer's
                    ' sizes rather than the default printer's.
                    printdocument1.PrinterSettings.PrinterName = sprinter
                    For i = 0 To (printdocument1.PrinterSettings.PaperSizes.Count - 1)
                        ppssize = printdocument1.PrinterSettings.PaperSizes.Item(i)
                        lppkind = ppssize.RawKind
                        ' The first paper whose upper-cased name contains the configured size text
                        ' is chosen. Its RawKind and the printer name go into PrintOptions. If no
                        ' printer has a matching paper, PrintOptions keep the values saved in the
                        ' report.
                        If (objReport2003.sReportFileName.ToLower = "officacntprntchq6" AndAlso (ppssize.PaperName.ToUpper.Contains(objReport2003.sOfficeAcntPrintPaperSize))) OrElse (objReport2003.sReportFileName.ToLower = "clntacntprntchq6" AndAlso (ppssize.PaperName.ToUpper.Contains(objReport2003.sClientAcntPrintPaperSize))) Then
                            bfound = True
                            doReportDocument.PrintOptions.PrinterName = sprinter
                            doReportDocument.PrintOptions.PaperSize = lppkind
                            Exit For
                        End If
                    Next
                    ' bfound stops the printer loop at the first match, so a later printer with
                    ' the same paper is never considered.
                    If bfound = True Then
                        Exit For
                    End If
                End If
            Next
        End If

        ' The form is shown before the tool panel is hidden and the viewer made visible.
        ' LoadLedgerCard does these steps the other way round.
        Me.Show()
        CrystalReportViewer2.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        CrystalReportViewer2.Visible = True
    End Sub

    ''' <summary>
    ''' Gives the viewer the report file path instead of a ReportDocument and supplies logons and
    ''' parameters through the viewer's own LogOnInfo and ParameterFieldInfo collections. It handles
    ''' fewer inputs than LoadReport: it sets no AmountRange, NominalRange, Rad2, sort or printer,
    ''' and it always sends OrderType. Because ReportSource ends up as a string,
    ''' frmReport_FormClosed leaves it alone, and the print and export handlers, which expect a
    ''' ReportDocument, do not apply to it.
    ''' </summary>
    Public Sub LoadReportOld(ByVal objReport2003 As clsReport2003)


        Dim parameterValues As New CrystalDecisions.Shared.ParameterValues
        Dim parameterField As CrystalDecisions.Shared.ParameterField
        Dim parameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue

        With objReport2003

            Me.Text = .sReportCaption
            ' Assigning a path makes the viewer load the file itself. The LogOnInfo collection
            ' walked below comes from that load.
            CrystalReportViewer2.ReportSource = .sReportFullFilename

            Dim logonInfo As CrystalDecisions.Shared.TableLogOnInfo

            ' loTLI only holds the four connection values that are copied into each table logon
            ' below; here it is never added to the viewer.
            Dim loTLI As New CrystalDecisions.Shared.TableLogOnInfo
            loTLI.ConnectionInfo.ServerName = .sServer
            loTLI.ConnectionInfo.DatabaseName = .sDatabase
            loTLI.ConnectionInfo.UserID = .sUserID
            loTLI.ConnectionInfo.Password = .sPassword

            ' Entries are changed in place rather than replaced, so each table keeps its other
            ' logon settings.
            For Each logonInfo In CrystalReportViewer2.LogOnInfo

                logonInfo.ConnectionInfo.ServerName = loTLI.ConnectionInfo.ServerName
                logonInfo.ConnectionInfo.DatabaseName = loTLI.ConnectionInfo.DatabaseName
                logonInfo.ConnectionInfo.UserID = loTLI.ConnectionInfo.UserID
                logonInfo.ConnectionInfo.Password = loTLI.ConnectionInfo.Password

            Next

            'set invoice no value
            If .lInvoiceNo > 0 Then
                ' Each parameter is built from scratch. Its name, ReportParameter type and
                ' discrete-or-range kind must agree with the definition in the report file, and
                ' the finished field is then appended to ParameterFieldInfo.
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "InvoiceNo"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .lInvoiceNo
                parameterField.CurrentValues.Add(parameterDiscreteValue)
                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set date range parameters values
            If .bShowDateRange Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "DateRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .dFrom.ToString
                parameterRangeValue.EndValue = .dTo.ToString
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If


            'set ref range parameter values
            If .bShowRefRange Then
                If .sToRef = Nothing Then .sToRef = "zzzz"
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "RefRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromRef
                parameterRangeValue.EndValue = .sToRef
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set supplier range parameters values
            If .bShowSupplierRange Then
                If .sFromSupplier = Nothing Then .sFromSupplier = "AA"
                If .sToSupplier = Nothing Then .sToSupplier = "zzzz"
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "SupplierRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromSupplier
                parameterRangeValue.EndValue = .sToSupplier
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set client range parameters values
            If .bShowClientRange Then
                ' Unlike LoadReport, a blank lower client bound becomes AA here rather than a
                ' single space.
                If .sFromClient = Nothing Then .sFromClient = "AA"
                If .sToClient = Nothing Then .sToClient = "zzzz"
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "ClientRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromClient
                parameterRangeValue.EndValue = .sToClient
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set matter range parameters values
            If .bShowMatterRange Then
                If .sFromMatter = Nothing Then .sFromMatter = " "
                If .sToMatter = Nothing Then .sToMatter = "zzzz"
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "MatterRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromMatter
                parameterRangeValue.EndValue = .sToMatter
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set trans no range parameters values
            If .bShowTransNoRange Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "TransNoRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .lFromTransNo
                parameterRangeValue.EndValue = .lToTransNo
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set staff range parameters values
            If .bShowStaffRange Then
                If .sFromStaff = Nothing Then .sFromStaff = "AAA"
                If .sToStaff = Nothing Then .sToStaff = "ZZZ"
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "StaffRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromStaff
                parameterRangeValue.EndValue = .sToStaff
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set fee earner range parameters values
            If .bShowFeeEarnerRange Then
                ' No defaults are filled for fee earners on this path, so blank ends are sent as
                ' they are.
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "FeeEarnerRange"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.RangeValue
                Dim parameterRangeValue As New CrystalDecisions.Shared.ParameterRangeValue
                parameterRangeValue.StartValue = .sFromFeeEarner
                parameterRangeValue.EndValue = .sToFeeEarner
                parameterRangeValue.LowerBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterRangeValue.UpperBoundType = CrystalDecisions.[Shared].RangeBoundType.BoundInclusive
                parameterField.CurrentValues.Add(parameterRangeValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set staff selection parameters values
            If .bShowStaffSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "Staff"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sStaff
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set fee earner selection parameters values
            If .bShowFeeEarnerSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "FeeEarner"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sFeeEarner
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set client type selection parameters values
            If .bShowClientTypeSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "ClientType"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sClientType
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set matter type selection parameters values
            If .bShowMatterTypeSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "MatterType"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sMatterType
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set matter subtype selection parameters values
            If .bShowMatterSubtypeSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "MatterSubType"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sMatterSubtype
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set nominal parameters values
            If .bShowNominalSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "Nominal"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sNominal
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set outlay analysis parameters values
            If .bShowOutlayAnalysisSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "OutlayAnalysis"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sOutlayAnalysis
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set nominal parameters values
            If .bShowNominalSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "Nominal"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sNominal
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set nominal category parameters values
            If .bShowNominalCatSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "NominalCategory"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sNominalCat
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set supplier parameters values
            If .bSupplierSelection Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "Supplier"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sSupplier
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If


            'set show check 1 parameters values
            If .bShowCheck1 Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "Check1"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .bCheck1
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set cutoff limit parameters values
            If .bShowCutOffLimit Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "CutoffLimit"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .fCutOffLimit
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If


            'set sales types parameters values
            If .sSalesVatType <> Nothing Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "SalesType"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sSalesVatType
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set purchases types parameters values
            If .sPurchasesVatType <> Nothing Then
                parameterField = New CrystalDecisions.Shared.ParameterField
                parameterField.ParameterFieldName = "PurchasesType"
                parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
                parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
                parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
                parameterDiscreteValue.Value = .sPurchasesVatType
                parameterField.CurrentValues.Add(parameterDiscreteValue)

                CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)
            End If

            'set order type parameters values
            parameterField = New CrystalDecisions.Shared.ParameterField
            ' Unlike LoadReport, OrderType is added on every call without a check, so sOrderType
            ' is sent even when it is Nothing.
            parameterField.ParameterFieldName = "OrderType"
            parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
            parameterField.DiscreteOrRangeKind = CrystalDecisions.[Shared].DiscreteOrRangeKind.DiscreteValue
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .sOrderType
            parameterField.CurrentValues.Add(parameterDiscreteValue)
            CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)


        End With

        Me.Show()
        CrystalReportViewer2.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        CrystalReportViewer2.Visible = True
    End Sub


    ''' <summary>
    ''' Uses the same load, logon and location steps as LoadReport for the file in
    ''' sLedgerCardFullFileName. It then always sets the four parameters SessionID, GroupSessionID,
    ''' Client and dAsAt, with no flags and no defaults, so the report must define all four. Scale
    ''' and zoom follow the same rules as in LoadReport.
    ''' </summary>
    Public Sub LoadLedgerCard(ByVal objLedgerCard As clsLedgerCard)

        Dim parameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue

        Dim loTLI As New CrystalDecisions.Shared.TableLogOnInfo
        Dim loCI As New CrystalDecisions.Shared.ConnectionInfo
        Dim doReportDocument As New ReportDocument

        With objLedgerCard


            Me.Text = "Ledger Card"

            doReportDocument.Load(.sLedgerCardFullFileName)

            Dim crConnectionInfo As CrystalDecisions.Shared.ConnectionInfo
            crConnectionInfo = New CrystalDecisions.Shared.ConnectionInfo()
            With crConnectionInfo
                .ServerName = objLedgerCard.sServer
                .DatabaseName = objLedgerCard.sDatabase
                .UserID = objLedgerCard.sUserID
                .Password = objLedgerCard.sPassword
            End With

            Dim table As Table
            Dim logonInfo As CrystalDecisions.Shared.TableLogOnInfo
            Dim sLocation As String
            ' Uses the same location rewrite as LoadReport, such as OldDb.dbo.Cards becoming
            ' NewDb.dbo.Cards, but a failed change is swallowed with no message, so the table
            ' quietly keeps its old location.
            For Each table In doReportDocument.Database.Tables
                logonInfo = table.LogOnInfo
                logonInfo.ConnectionInfo = crConnectionInfo
                table.ApplyLogOnInfo(logonInfo)

                sLocation = crConnectionInfo.DatabaseName & ".dbo." & table.Location.Substring(table.Location.LastIndexOf(".") + 1)
                Try
                    table.Location = sLocation
                Catch ex As Exception
                End Try

            Next


            Dim parameterField As ParameterFieldDefinition
            Dim parameterValues As CrystalDecisions.Shared.ParameterValues

            'set session id value
            parameterField = doReportDocument.DataDefinition.ParameterFields("SessionID")
            parameterValues = parameterField.CurrentValues
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            ' lSessionID and lGroupSessionID are sent even when 0; this method has no Nothing
            ' check like the one LoadLedgerCardOld uses to choose its filter.
            parameterDiscreteValue.Value = .lSessionID
            parameterValues.Add(parameterDiscreteValue)
            parameterField.ApplyCurrentValues(parameterValues)

            'set group session id value
            parameterField = doReportDocument.DataDefinition.ParameterFields("GroupSessionID")
            parameterValues = parameterField.CurrentValues
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .lGroupSessionID
            parameterValues.Add(parameterDiscreteValue)
            parameterField.ApplyCurrentValues(parameterValues)

            'set client id value
            parameterField = doReportDocument.DataDefinition.ParameterFields("Client")
            parameterValues = parameterField.CurrentValues
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .sClient
            parameterValues.Add(parameterDiscreteValue)
            parameterField.ApplyCurrentValues(parameterValues)

            'set as at date value
            parameterField = doReportDocument.DataDefinition.ParameterFields("dAsAt")
            parameterValues = parameterField.CurrentValues
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .dAsAt
            parameterValues.Add(parameterDiscreteValue)
            parameterField.ApplyCurrentValues(parameterValues)


        End With

        ' Unlike LoadReport, this path picks no printer, so PrintOptions stay as saved in the
        ' ledger card file.
        CrystalReportViewer2.ReportSource = doReportDocument

        If objLedgerCard.sScale <> Nothing Then Me.CrystalReportViewer2.Scale(Val(objLedgerCard.sScale))

        If objLedgerCard.sZoom <> Nothing Then
            Me.CrystalReportViewer2.Zoom(Val(objLedgerCard.sZoom))
        Else
            Me.CrystalReportViewer2.Zoom(80)
        End If

        CrystalReportViewer2.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        CrystalReportViewer2.Visible = True
        Me.Show()

    End Sub

    ''' <summary>
    ''' The viewer-path version of LoadLedgerCard. It sets a fixed zoom of 90 and shows the
    ''' connection, client and session values in message boxes, each waiting for the user, with the
    ''' password masked. It limits the rows through SelectionFormula as well as through the
    ''' parameters.
    ''' </summary>
    Public Sub LoadLedgerCardOld(ByVal objLedgerCard As clsLedgerCard)

        Dim parameterField As CrystalDecisions.Shared.ParameterField
        Dim parameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue

        With objLedgerCard

            Me.Text = "Ledger Card"

            CrystalReportViewer2.ReportSource = .sLedgerCardFullFileName
            CrystalReportViewer2.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None

            CrystalReportViewer2.Zoom(90)

            Dim loTLI As New CrystalDecisions.Shared.TableLogOnInfo
            loTLI.ConnectionInfo.ServerName = .sServer
            loTLI.ConnectionInfo.DatabaseName = .sDatabase
            loTLI.ConnectionInfo.UserID = .sUserID
            loTLI.ConnectionInfo.Password = .sPassword
            MsgBox(".sServer = " & .sServer)
            MsgBox(".sDatabase = " & .sDatabase)
            MsgBox(".sUserID = " & .sUserID)
            MsgBox(".sPassword = ****")

            Dim logonInfo As CrystalDecisions.Shared.TableLogOnInfo
            For Each logonInfo In CrystalReportViewer2.LogOnInfo

                logonInfo.ConnectionInfo.ServerName = loTLI.ConnectionInfo.ServerName
                logonInfo.ConnectionInfo.DatabaseName = loTLI.ConnectionInfo.DatabaseName
                logonInfo.ConnectionInfo.UserID = loTLI.ConnectionInfo.UserID
                logonInfo.ConnectionInfo.Password = loTLI.ConnectionInfo.Password

            Next
            ' After the existing entries are updated, loTLI itself is appended, so the collection
            ' ends with one more entry than the report supplied.
            CrystalReportViewer2.LogOnInfo.Add(loTLI)

            'set client id value
            MsgBox(".sClient = " & .sClient)
            ' These four parameter fields leave DiscreteOrRangeKind at its default and set only
            ' the name, type and one discrete value.
            parameterField = New CrystalDecisions.Shared.ParameterField
            parameterField.ParameterFieldName = "Client"
            parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .sClient
            parameterField.CurrentValues.Add(parameterDiscreteValue)
            CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)

            'set session id value
            parameterField = New CrystalDecisions.Shared.ParameterField
            parameterField.ParameterFieldName = "SessionID"
            parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
            MsgBox(".lSessionID = " & .lSessionID)
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .lSessionID
            parameterField.CurrentValues.Add(parameterDiscreteValue)
            CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)

            'set group session id value
            parameterField = New CrystalDecisions.Shared.ParameterField
            parameterField.ParameterFieldName = "GroupSessionID"
            parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
            MsgBox(".lGroupSessionID = " & .lGroupSessionID)
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .lGroupSessionID
            parameterField.CurrentValues.Add(parameterDiscreteValue)
            CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)

            'set as at date value
            parameterField = New CrystalDecisions.Shared.ParameterField
            parameterField.ParameterFieldName = "dAsAt"
            parameterField.ParameterType = CrystalDecisions.[Shared].ParameterType.ReportParameter
            parameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
            parameterDiscreteValue.Value = .dAsAt
            parameterField.CurrentValues.Add(parameterDiscreteValue)
            CrystalReportViewer2.ParameterFieldInfo.Add(parameterField)

            ' A non-zero lGroupSessionID filters by group, otherwise by single session. For
            ' example, lGroupSessionID 42 gives {LedgerCardSession.GroupSessionID} = 42, while 0
            ' with lSessionID 7 gives {LedgerCardSession.ID} = 7.
            If .lGroupSessionID <> Nothing Then
                CrystalReportViewer2.SelectionFormula = "{LedgerCardSession.GroupSessionID} = " & .lGroupSessionID
            Else
                CrystalReportViewer2.SelectionFormula = "{LedgerCardSession.ID} = " & .lSessionID
            End If

        End With

        Me.Show()

    End Sub

    ''' <summary>
    ''' Runs when the viewer loads and changes its toolbar before the user can reach it. It inserts
    ''' a copy of one existing button that is wired to this form's export handler, then hides the
    ''' viewer's built-in export, refresh and parameter-panel buttons.
    ''' </summary>
    Private Sub CrystalReportViewer2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrystalReportViewer2.Load

        Dim ctrlcollection As System.Windows.Forms.Control.ControlCollection

        ctrlcollection = Me.CrystalReportViewer2.Controls

        For Each ctrl As System.Windows.Forms.Control In ctrlcollection

            ' Only the first ToolStrip found is processed. The outer Exit For ends the search
            ' after it, whether or not a button was copied.
            If TypeOf ctrl Is ToolStrip Then

                Dim toolstrip1 As ToolStrip = ctrl

                For Each item As System.Windows.Forms.ToolStripItem In toolstrip1.Items
                    ' The button to copy is picked only by being a ToolStripButton with ImageIndex
                    ' 8. If no item matches, no copy is inserted, yet the built-in export button
                    ' is still hidden below.
                    If TypeOf item Is System.Windows.Forms.ToolStripButton AndAlso item.ImageIndex = 8 Then

                        ' Store the reference to the original Export Report Button
                        Dim ExportBtn As System.Windows.Forms.ToolStripButton = CType(item, System.Windows.Forms.ToolStripButton)

                        'Create a new button
                        Dim MyExportBtn As New System.Windows.Forms.ToolStripButton
                        ' The copy reuses the original image and is wired straight to
                        ' ExportButton_Click, so exports go through this form's dialog and format
                        ' mapping rather than the viewer's own.
                        MyExportBtn = New ToolStripButton("", ExportBtn.Image, AddressOf ExportButton_Click)

                        With MyExportBtn
                            .Size = ExportBtn.Size
                            .Padding = ExportBtn.Padding
                            .Margin = ExportBtn.Margin
                            .TextImageRelation = ExportBtn.TextImageRelation
                            .Text = ExportBtn.Text
                            .ToolTipText = ExportBtn.ToolTipText
                            .ImageScaling = ExportBtn.ImageScaling
                            .ImageAlign = ExportBtn.ImageAlign
                            .ImageIndex = ExportBtn.ImageIndex
                        End With

                        Dim Index As Integer = 0
                        ' Inserting at position 0 puts the copy first on the toolbar, not where
                        ' the original sat.
                        toolstrip1.Items.Insert(Index, MyExportBtn)
                        Exit For
                    End If
                Next
                Exit For
            End If
        Next

        ' With the built-in export button hidden, only the inserted copy is left for exporting.
        ' Refresh and the parameter panel also disappear from the toolbar, so users cannot reach
        ' either from there.
        Me.CrystalReportViewer2.ShowExportButton = False
        Me.CrystalReportViewer2.ShowRefreshButton = False
        Me.CrystalReportViewer2.ShowParameterPanelButton = False

    End Sub

    ''' <summary>
    ''' Shows a print dialog preset from the report's PrintOptions and then prints directly with the
    ''' user's choices. ReportSource must hold a ReportDocument, as LoadReport and LoadLedgerCard
    ''' set it.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim MyReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' ReportSource is typed Object, so this assignment converts it to ReportDocument at run
        ' time.
        MyReport = CrystalReportViewer2.ReportSource
        Dim currentpapersize As System.Drawing.Printing.PaperSize
        ' show the print dialog
        Dim PrintDlg As New PrintDialog
        ' The dialog opens on the printer LoadReport may have picked for the two named reports, or
        ' on the report's saved printer otherwise.
        PrintDlg.PrinterSettings.PrinterName = MyReport.PrintOptions.PrinterName
        PrintDlg.UseEXDialog = True
        PrintDlg.AllowSomePages = True

        ' set the default number of coopies
        PrintDlg.PrinterSettings.Copies = 1

        ' set the default paper source
        If PrintDlg.PrinterSettings.PaperSources.Count > 0 Then
            ' The first listed paper source becomes the default; a printer that lists none keeps
            ' the source its settings already had.
            PrintDlg.PrinterSettings.DefaultPageSettings.PaperSource = PrintDlg.PrinterSettings.PaperSources(0)
        End If

        ' Find the correct paper size that Crystal Reports is using
        Dim i As Integer
        ' Sizes are matched by RawKind, the same number LoadReport stored in
        ' PrintOptions.PaperSize, so the dialog opens on the size chosen there. If nothing
        ' matches, the printer's default size stays.
        For i = 0 To (PrintDlg.PrinterSettings.PaperSizes.Count - 1)
            currentpapersize = PrintDlg.PrinterSettings.PaperSizes(i)
            If currentpapersize.RawKind = MyReport.PrintOptions.PaperSize Then
                PrintDlg.PrinterSettings.DefaultPageSettings.PaperSize = currentpapersize
                Exit For
            End If
        Next

        ' Show the dialog
        If PrintDlg.ShowDialog() = DialogResult.OK Then

            Dim ReportFileName As String = System.IO.Path.GetFileNameWithoutExtension(MyReport.FileName)

            'Set the printer name, paper size and paper source
            MyReport.PrintOptions.PrinterName = PrintDlg.PrinterSettings.PrinterName
            ' The dialog's printer, paper size and source are copied back into PrintOptions before
            ' printing, so they stay on the document for any later print from this form.
            MyReport.PrintOptions.PaperSize = PrintDlg.PrinterSettings.DefaultPageSettings.PaperSize.RawKind
            MyReport.PrintOptions.PaperSource = PrintDlg.PrinterSettings.DefaultPageSettings.PaperSource.RawKind
            MyReport.PrintOptions.PaperOrientation = 2

            'We use the MyReport.PrintToPrinter method to print the reports directly. Notice how I use the Settings to specify the print range, number of copies, and if the output should be collated.
            'Copies    Type: [Long] The number of copies to be printed. 
            'Collated  Type: [Boolean] True if the pages are to be separated, false otherwise 
            MyReport.PrintToPrinter(PrintDlg.PrinterSettings.Copies, PrintDlg.PrinterSettings.Collate, PrintDlg.PrinterSettings.FromPage, PrintDlg.PrinterSettings.ToPage)
        End If

    End Sub

    ''' <summary>
    ''' Asks for a file name and type, maps the file's extension to a Crystal export format and
    ''' writes the report to disk. The second filter entry, PDF, is preselected.
    ''' </summary>
    Private Sub ExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim MyReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        MyReport = CrystalReportViewer2.ReportSource

        Dim ExportDlg As New SaveFileDialog
        ExportDlg.Title = "Export Report"
        ExportDlg.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        ExportDlg.Filter = "Crystal Reports (*.rpt)|*.rpt|Adobe Acrobat (*.pdf)|*.pdf|Microsoft Excel (*.xls)|*.xls|Microsoft Excel Data Only (*.xls)|*.xls|Microsoft Word (*.doc)|*.doc|Rich Text Format (*.rtf)|*.rtf"
        ExportDlg.FilterIndex = 2
        If ExportDlg.ShowDialog = DialogResult.OK Then

            'Get the file extension for the choosen file type. We will use this within the select statement to determine the file type to export to.
            Dim extension As String
            Dim FileName As String = ExportDlg.FileName
            ' The last four characters of the chosen name decide the format, so report.pdf gives
            ' .pdf. A longer extension such as .xlsx gives xlsx, which matches no case, so only
            ' the unsupported-format message appears and nothing is written.
            extension = FileName.Substring(FileName.Length - 4)

            'Specify the export options
            Dim crExportOptions As New CrystalDecisions.Shared.ExportOptions
            ' The export always goes to a disk file at the exact path chosen in the dialog.
            crExportOptions.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            Dim crDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions
            crDiskFileDestinationOptions.DiskFileName = ExportDlg.FileName
            crExportOptions.ExportDestinationOptions = crDiskFileDestinationOptions

            'Specify the export format
            Select Case extension
                Case ".rpt"
                    crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.CrystalReport
                Case ".xls"
                    ' Both spreadsheet filters end in .xls, so FilterIndex tells them apart: index
                    ' 4, the data-only entry, uses ExcelRecord, and any other .xls choice uses
                    ' full Excel formatting.
                    If ExportDlg.FilterIndex = 4 Then
                        crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.ExcelRecord
                    Else
                        crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.Excel
                    End If

                    ' Both spreadsheet variants get the same options: the whole report, column
                    ' headings on and column widths not held constant.
                    Dim crFormatTypeOptions As New CrystalDecisions.Shared.ExcelFormatOptions
                    crFormatTypeOptions.ExcelAreaType = CrystalDecisions.[Shared].AreaSectionKind.WholeReport
                    crFormatTypeOptions.ExcelTabHasColumnHeadings = True
                    crFormatTypeOptions.ExcelUseConstantColumnWidth = False

                    crExportOptions.ExportFormatOptions = crFormatTypeOptions
                Case ".pdf"
                    crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                Case ".doc"
                    crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.WordForWindows
                Case ".rtf"
                    crExportOptions.ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.RichText
                Case Else
                    MessageBox.Show("Format not supported")
                    Exit Sub
            End Select

            'Export the report
            MyReport.Export(crExportOptions)

        End If

    End Sub

    Private Sub CrystalReportViewer2_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles CrystalReportViewer2.ChangeUICues

    End Sub

    Private Sub CrystalReportViewer2_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrystalReportViewer2.BackColorChanged

    End Sub
    Private Sub frmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Only a ReportDocument source is released here; when LoadReportOld or LoadLedgerCardOld
        ' set a path string, nothing is closed. ReportSource is cleared first so the viewer no
        ' longer refers to the document when Close and Dispose free it.
        If TypeOf CrystalReportViewer2.ReportSource Is ReportDocument Then
            Dim doReportDocument As ReportDocument = DirectCast(CrystalReportViewer2.ReportSource, ReportDocument)
            CrystalReportViewer2.ReportSource = Nothing
            doReportDocument.Close()
            doReportDocument.Dispose()
        End If
    End Sub
End Class
