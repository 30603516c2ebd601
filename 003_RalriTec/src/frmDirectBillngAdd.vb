''' <summary>
''' Bills a matter directly (a sales invoice), or edits one. The first line is the fees; the
''' matter's unbilled disbursements follow and are billed by ticking them, in full or in part (the
''' rest can be written off to the DEFAULTWRITEOFF account). frmProformaBillingAdd uses the same
''' form for proforma bills. The constructors show the form.
''' </summary>
Public Class frmDirectBillngAdd

    Public Event UpdateGrid()
    ''' <summary>
    ''' Raised only after a new bill is saved, never after an edit.
    ''' </summary>
    Public Event RestartAdd()

    ''' <summary>
    ''' Type value of the fees line; every other Type value in the item table marks a disbursement
    ''' line.
    ''' </summary>
    Public Const FEES_TYPE As String = "F"

    ''' <summary>
    ''' Holds the bill: created empty or loaded by number in the constructors, filled from the form
    ''' in btnOK, then saved.
    ''' </summary>
    Protected objDirectBilling As clsDirectBillingTransaction
    ''' <summary>
    ''' The default constructor leaves both flags False; the lTransNo constructor sets exactly one
    ''' of them.
    ''' </summary>
    Private bEdit As Boolean
    Private bView As Boolean
    ''' <summary>
    ''' One row per bill line, bound to grdItems. Its column order must match every positional
    ''' Rows.Add call in this form.
    ''' </summary>
    Private dtItems As DataTable
    ''' <summary>
    ''' The client and matter whose disbursements are in the table. They are compared in
    ''' ctlClientMatter_Changed to avoid reloading the same matter.
    ''' </summary>
    Private sLoadedClient As String
    Private sLoadedMatter As String
    ''' <summary>
    ''' Caches the VAT rate for each code, filled from the unbilled items and from database lookups.
    ''' </summary>
    Private colVatRates As New Dictionary(Of String, Double)
    ''' <summary>
    ''' Set while CalculateTotals runs, so a nested call returns at once instead of starting a
    ''' second pass.
    ''' </summary>
    Private bCalculating As Boolean

#Region "Constructors"
    Public Sub New()
        ' The default constructor makes an ordinary, non-proforma new bill.
        Me.New(False)
    End Sub

    ''' <summary>
    ''' A new bill; bIsProforma saves it as a proforma bill.
    ''' </summary>
    Protected Sub New(ByVal bIsProforma As Boolean)
        InitializeComponent()
        objDirectBilling = New clsDirectBillingTransaction
        objDirectBilling.bIsProforma = bIsProforma
        If bIsProforma Then Me.Text = "Proforma Billing"
        ' The table must exist before the fees row is added and before LoadControls fills it.
        CreateItemTable()
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupAnalysisCode.Value = gobjSystemSettings("DEFAULTFEES").StringValue
        ' The fees line starts at 0 with no VAT code, which VatRate treats as a rate of 0.
        AddFeesRow("Professional fees", 0, "", 0)
        CalculateTotals()
    End Sub

    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        Me.bEdit = Not bView
        Me.bView = bView
        CreateItemTable()
        Me.Show()
        ' The bill is loaded by number after Show, then copied into the controls.
        objDirectBilling = New clsDirectBillingTransaction(lTransNo)
        LoadControls()
        If bView Then
            Me.Text = "Direct Billing " & lTransNo & " (View)"
            ' The controls are locked after loading, so LoadControls can still set their values.
            LockControls()
        Else
            Me.Text = "Direct Billing " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Items"
    Private Sub CreateItemTable()
        dtItems = New DataTable("Items")
        dtItems.Columns.Add("Bill", GetType(Boolean))
        dtItems.Columns.Add("DisbNo", GetType(Long))
        dtItems.Columns.Add("ItemDate", GetType(Date))
        dtItems.Columns.Add("Detail", GetType(String))
        dtItems.Columns.Add("Type", GetType(String))
        dtItems.Columns.Add("Amount", GetType(Double))
        dtItems.Columns.Add("AmtToBill", GetType(Double))
        dtItems.Columns.Add("VatCode", GetType(String))
        dtItems.Columns.Add("VatAmt", GetType(Double))
        dtItems.Columns.Add("Total", GetType(Double))
        dtItems.Columns.Add("WriteOff", GetType(Boolean))
        grdItems.DataSource = dtItems
    End Sub

    Private Sub AddFeesRow(ByVal sDetail As String, ByVal fAmount As Double, ByVal sVatCode As String, ByVal fVatAmt As Double)
        ' The fees row is ticked, has DisbNo 0 and Amount 0, puts fAmount in AmtToBill and the
        ' total in Total, and has no write-off. Amount 0 does no harm, because the unbilled limit
        ' in ValidateForm applies only to non-fees lines.
        dtItems.Rows.Add(True, 0, dteTrans.Value.Date, sDetail, FEES_TYPE, 0, fAmount, sVatCode, fVatAmt, fAmount + fVatAmt, False)
    End Sub

    ''' <summary>
    ''' Replaces the disbursement lines with the unbilled disbursements of the chosen matter.
    ''' </summary>
    Private Sub LoadUnbilledDisbs(ByVal sClient As String, ByVal sMatter As String)
        Dim colUnbilled As List(Of clsUnbilledItem)

        ' The loop runs backwards so RemoveAt does not shift rows that have not been visited yet.
        ' Only fees rows survive.
        For i As Integer = dtItems.Rows.Count - 1 To 0 Step -1
            If dtItems.Rows(i)("Type").ToString <> FEES_TYPE Then dtItems.Rows.RemoveAt(i)
        Next
        ' The matter is recorded before the fetch, so a matter with no unbilled items is not
        ' fetched again.
        sLoadedClient = sClient
        sLoadedMatter = sMatter

        colUnbilled = DataAccess.dbGetUnbilledDisbs(sLoadedClient, sLoadedMatter)
        If colUnbilled IsNot Nothing Then
            For Each objItem As clsUnbilledItem In colUnbilled
                ' For example, 100.00 at 20% gives VAT 20.00 and a total of 120.00. New lines
                ' start unticked, with Amount and AmtToBill both set to the full unbilled amount.
                Dim fVat As Double = Math.Round(objItem.fAmount * objItem.fVatRate / 100, 2)
                ' Caching the item's rate means VatRate later finds it without a database lookup.
                colVatRates(objItem.sVatCode) = objItem.fVatRate
                dtItems.Rows.Add(False, objItem.lNumber, objItem.dItemDate, objItem.sDetail, objItem.sType, objItem.fAmount, objItem.fAmount, objItem.sVatCode, fVat, objItem.fAmount + fVat, False)
            Next
        End If
        CalculateTotals()
    End Sub

    Private Function VatRate(ByVal sVatCode As String) As Double
        ' A missing or blank code counts as 0%. An unknown code is looked up once with
        ' dbGetVatRate and then cached.
        If sVatCode Is Nothing OrElse sVatCode.Trim = "" Then Return 0
        If Not colVatRates.ContainsKey(sVatCode) Then
            colVatRates(sVatCode) = DataAccess.dbGetVatRate(sVatCode)
        End If
        Return colVatRates(sVatCode)
    End Function

    ''' <summary>
    ''' Recalculates each line's VAT and total from its amount to bill, and the bill's totals from
    ''' the ticked lines. The fees total is the checksum of the fees analysis split.
    ''' </summary>
    Private Sub CalculateTotals()
        Dim fNet, fVat, fFees As Double
        If bCalculating Then Exit Sub
        bCalculating = True
        For Each dr As DataRow In dtItems.Rows
            ' Val turns an empty or non-numeric cell into 0, so a blank amount to bill counts as
            ' nothing.
            Dim fAmt As Double = Val(dr("AmtToBill").ToString)
            ' Every line is recalculated, ticked or not. AmtToBill 50.00 at 20% gives VAT 10.00
            ' and a total of 60.00. Only ticked lines add to the totals.
            dr("VatAmt") = Math.Round(fAmt * VatRate(dr("VatCode").ToString) / 100, 2)
            dr("Total") = fAmt + dr("VatAmt")
            If CBool(dr("Bill")) Then
                fNet += fAmt
                fVat += dr("VatAmt")
                If dr("Type").ToString = FEES_TYPE Then fFees += fAmt
            End If
        Next
        curNet.Value = Math.Round(fNet, 2)
        curVatTotal.Value = Math.Round(fVat, 2)
        curTotal.Value = Math.Round(fNet + fVat, 2)
        ' The ticked fees amount, rounded to pence, becomes the checksum the analysis split must
        ' match.
        lupAnalysisCode.SplitChecksumAmount = Math.Round(fFees, 2)
        bCalculating = False
    End Sub

    ''' <summary>
    ''' One handler serves both the dirty-state change and the content click.
    ''' </summary>
    Private Sub grdItems_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdItems.CurrentCellDirtyStateChanged, grdItems.CellContentClick
        ' Tick boxes commit at once so the totals follow the click.
        If TypeOf grdItems.CurrentCell Is DataGridViewCheckBoxCell Then grdItems.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub grdItems_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdItems.CellValueChanged
        ' Changes with a negative row index, such as header changes, are ignored.
        If e.RowIndex >= 0 Then CalculateTotals()
    End Sub

    Private Sub grdItems_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdItems.DataError
        clsMessage.ShowWarning("Invalid value", "Please enter a number")
        ' Cancelling keeps the bad value from being committed, and the cell stays in edit.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Changed follows every edit of the client/matter box; the unbilled disbursements are loaded
    ''' once it holds a valid client/matter other than the one loaded.
    ''' </summary>
    Private Sub ctlClientMatter_Changed() Handles ctlClientMatter.Changed
        Dim sClientMatter As String = ctlClientMatter.ClientMatter
        If bEdit Or bView Then Exit Sub
        ' LastIndexOf below 1 means there is no slash (-1) or nothing before it (0). Both cases
        ' wait for more typing.
        If sClientMatter Is Nothing OrElse sClientMatter.LastIndexOf("/") < 1 Then Exit Sub
        ' The split is at the last slash, so "C100/7" gives client C100 and matter 7, and any
        ' earlier slashes stay in the client.
        Dim sClient As String = sClientMatter.Substring(0, sClientMatter.LastIndexOf("/"))
        Dim sMatter As String = sClientMatter.Substring(sClientMatter.LastIndexOf("/") + 1)
        ' Retyping the matter already loaded does not reload it, which keeps the ticks and amounts
        ' entered so far.
        If sClient = sLoadedClient And sMatter = sLoadedMatter Then Exit Sub
        ' Disbursements load only when the box validates, so partial text never triggers a fetch.
        If ctlClientMatter.ValidateTextbox() Then LoadUnbilledDisbs(sClient, sMatter)
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        With objDirectBilling
            dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            ' A bill with no client leaves the client/matter box as it is.
            If .sClient <> "" Then
                ctlClientMatter.ClientMatter = .sClient & "/" & .sMatter
            End If
            sLoadedClient = .sClient
            sLoadedMatter = .sMatter
            txtDetail1.Text = .sDetail1
            If .bAnalysisIsSplit Then
                lupAnalysisCode.IsSplit = True
                lupAnalysisCode.NominalCodeSplit = .sAnalysisCodeSplit
                lupAnalysisCode.AmountSplit = .sAnalysisAmountSplit
            Else
                lupAnalysisCode.Value = .sAnalysisCode
            End If
            If .colDirectBillingItems IsNot Nothing Then
                For Each objItem As clsDirectBillingItem In .colDirectBillingItems
                    ' Saved lines load ticked, with Amount set to the billed amount rather than
                    ' the original unbilled one. Prefixing "" and trimming turns a missing VAT
                    ' code into an empty string.
                    dtItems.Rows.Add(True, objItem.lDisbNo, objItem.dItemDate, objItem.sDetail, objItem.sType, objItem.fAmtToBill, objItem.fAmtToBill, ("" & objItem.sVatCode).Trim, objItem.fVatAmt, objItem.fTotal, False)
                Next
            End If
        End With
        ' The edit procedure takes the new client and matter, but the billed disbursements belong
        ' to this matter, so it stays fixed.
        ctlClientMatter.Enabled = False
        ' Write-off ticks cannot be changed once a bill exists.
        colWriteOff.ReadOnly = True
        CalculateTotals()
    End Sub

    Private Sub LockControls()
        For Each c As Control In Me.Controls
            ' Only top-level controls are disabled, and their children follow them. The grid stays
            ' enabled but read-only, so it can still be scrolled.
            If Not c Is btnCancel AndAlso Not c Is grdItems Then c.Enabled = False
        Next
        grdItems.ReadOnly = True
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any pending cell edit is committed first, so the value typed last is counted in the
        ' totals and the items.
        grdItems.EndEdit()
        CalculateTotals()

        If Not ValidateForm() Then Exit Sub

        With objDirectBilling
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .sClient = ctlClientMatter.Client
            .sMatter = ctlClientMatter.Matter
            .sDetail1 = txtDetail1.Text
            ' The bill amount is the net total, without VAT.
            .fAmount = curNet.Value
            .bAnalysisIsSplit = lupAnalysisCode.IsSplit
            If .bAnalysisIsSplit Then
                .sAnalysisCodeSplit = lupAnalysisCode.NominalCodeSplit
                .sAnalysisAmountSplit = lupAnalysisCode.AmountSplit
            Else
                .sAnalysisCode = lupAnalysisCode.Value
            End If
            ' The item list is rebuilt on every save, and only ticked rows go into it.
            .colDirectBillingItems = New List(Of clsDirectBillingItem)
            For Each dr As DataRow In dtItems.Rows
                If CBool(dr("Bill")) Then
                    Dim objItem As New clsDirectBillingItem(True, dr("ItemDate"), dr("Detail").ToString, dr("Type").ToString, Val(dr("Amount").ToString), Val(dr("AmtToBill").ToString), dr("VatCode").ToString, dr("VatAmt"), dr("Total"))
                    objItem.lDisbNo = dr("DisbNo")
                    ' A write-off is set only for a partial bill. For example, Amount 100.00
                    ' billed at 60.00 with WriteOff ticked marks the item and gives it the
                    ' DEFAULTWRITEOFF account.
                    If CBool(dr("WriteOff")) AndAlso objItem.fAmtToBill < objItem.fOriginalAmt Then
                        objItem.bDisbWriteOff = True
                        objItem.sDisbWOAcc = gobjSystemSettings("DEFAULTWRITEOFF").StringValue
                    End If
                    .colDirectBillingItems.Add(objItem)
                End If
            Next
        End With

        Dim bResult As Boolean
        Try
            If bEdit Then
                ' An edit saves through SaveEdit; a new or proforma bill saves through Save.
                bResult = objDirectBilling.SaveEdit()
            Else
                bResult = objDirectBilling.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", IIf(objDirectBilling.bIsProforma, "Proforma bill ", "Bill ") & objDirectBilling.lTransNo & " was saved")
            ' Here the form closes before UpdateGrid and RestartAdd are raised.
            Me.Close()
            RaiseEvent UpdateGrid()
            If Not bEdit Then RaiseEvent RestartAdd()
        Else
            clsMessage.ShowWarning("Action failed", "Bill was not saved successfully")
        End If
    End Sub

    Private Function ValidateForm() As Boolean
        Dim bAny As Boolean
        Dim fFees As Double

        If ctlClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter to bill")
            Return False
        End If
        For Each dr As DataRow In dtItems.Rows
            ' bAny becomes True for any ticked line with a non-zero amount.
            If CBool(dr("Bill")) AndAlso Val(dr("AmtToBill").ToString) <> 0 Then bAny = True
            If CBool(dr("Bill")) AndAlso dr("Type").ToString = FEES_TYPE Then fFees += Val(dr("AmtToBill").ToString)
            If CBool(dr("Bill")) AndAlso dr("Type").ToString <> FEES_TYPE AndAlso Not bEdit Then
                ' This runs only for new bills, with 0.005 allowed for rounding: against 10.00,
                ' 10.004 passes and 10.01 fails.
                If Val(dr("AmtToBill").ToString) > Val(dr("Amount").ToString) + 0.005 Then
                    clsMessage.ShowWarning("Invalid amount", "Disbursement " & dr("DisbNo") & " cannot be billed for more than its unbilled amount of " & Format(dr("Amount"), "######0.00"))
                    Return False
                End If
            End If
        Next
        ' A zero net total is refused even when lines are non-zero, for example +50.00 and -50.00.
        If Not bAny Or curNet.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        ' The analysis is checked only when fees are billed. A split must total the ticked fees,
        ' and otherwise one nominal code is required.
        If fFees <> 0 Then
            If lupAnalysisCode.IsSplit Then
                If Not frmDisbursementAdd.SplitTotalMatches(lupAnalysisCode.AmountSplit, fFees) Then
                    clsMessage.ShowWarning("Invalid analysis split", "The analysis split total must match with the amount entered on the transaction screen")
                    Return False
                End If
            ElseIf lupAnalysisCode.Value = "" Then
                clsMessage.ShowWarning("Invalid analysis code", "Please select the nominal code the fees are analysed to")
                Return False
            End If
        End If
        Return True
    End Function
#End Region

End Class
