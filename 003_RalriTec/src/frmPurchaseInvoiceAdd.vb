''' <summary>
''' Posts a purchase invoice from a supplier, or edits or views one. The net amount is analysed
''' to one nominal code or split over several; the VAT is worked out from one VAT code or split
''' over several. The constructors show the form.
''' </summary>
Public Class frmPurchaseInvoiceAdd

    ''' <summary>
    ''' OpenAgain is raised only after a new invoice is saved, after the form has closed, so the
    ''' caller can open a fresh form.
    ''' </summary>
    Public Event OpenAgain()
    Public Event UpdateGrid()

    Private objPurchaseInvoice As clsPurchaseInvoice
    Private bEdit As Boolean
    ''' <summary>
    ''' bLoading is True while LoadControls fills the controls. It stops the change handlers from
    ''' recalculating or unlocking controls part way through.
    ''' </summary>
    Private bLoading As Boolean

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        objPurchaseInvoice = New clsPurchaseInvoice
        Me.Text = "Add Purchase Invoice"
        Me.Show()
        ' A Date compared with Nothing is compared with its default value, so the settings'
        ' transaction date is only used when one is set.
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        SetPaidControls()
    End Sub

    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        Me.Show()
        objPurchaseInvoice = New clsPurchaseInvoice(lTransNo)
        LoadControls()
        ' An invoice that CanEdit refuses is opened as a view instead, with a warning. bEdit then
        ' ends up False.
        If Not bView AndAlso Not objPurchaseInvoice.CanEdit() Then
            clsMessage.ShowWarning("Edit not allowed", "Purchase invoice " & lTransNo & " cannot be edited. It is shown for viewing only.")
            bView = True
        End If
        bEdit = Not bView
        If bView Then
            Me.Text = "Purchase Invoice " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Purchase Invoice " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        bLoading = True
        With objPurchaseInvoice
            If .dTransDate <> Nothing Then dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            lupSupplier.Value = .s3rdParty
            If .bAnalysisIsSplit Then
                lupAnalysis.IsSplit = True
                lupAnalysis.NominalCodeSplit = .sAnalysisCodeSplit
                lupAnalysis.AmountSplit = .sAnalysisAmountSplit
            Else
                lupAnalysis.Value = .sAnalysisCode
            End If
            curAmount.Value = .fAmount
            lupVatCode.Value = .sVatCode
            curVat.Value = .fVatAmount
            curTotal.Value = .fTotalAmount
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            txtDetail3.Text = .sDetail3
            txtDetail4.Text = .sDetail4
            txtDetail5.Text = .sDetail5
            chkPaid.Checked = .bIsPaid
            lupBank.Value = .sBankCode
        End With
        ' Both lookups get the net amount as their split checksum. curAmount_BoxLostFocus keeps
        ' this in step when the amount changes.
        lupAnalysis.SplitChecksumAmount = curAmount.Value
        lupVatCode.SplitChecksumAmount = curAmount.Value
        ' The supplier and the payment details of an invoice are not changed by an edit.
        lupSupplier.IsLocked = True
        chkPaid.Enabled = False
        lupBank.IsLocked = True
        txtChequeNo.Enabled = False
        bLoading = False
    End Sub

    Private Sub LockControls()
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    ''' <summary>
    ''' The bank and cheque number are editable only while the invoice is marked paid. A blank bank
    ''' gets the DEFAULTOFFICEBANK setting, or stays "" when there is none.
    ''' </summary>
    Private Sub SetPaidControls()
        lupBank.IsLocked = Not chkPaid.Checked
        txtChequeNo.Enabled = chkPaid.Checked
        If chkPaid.Checked AndAlso lupBank.Value = "" Then lupBank.Value = frmPurchasePaymentAdd.DefaultBank()
    End Sub

    Private Sub chkPaid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPaid.CheckedChanged
        ' Without the guard, setting chkPaid in LoadControls would run SetPaidControls and undo
        ' the locks set there.
        If Not bLoading Then SetPaidControls()
    End Sub

    ''' <summary>
    ''' A supplier's VAT and analysis codes are offered when the invoice has none yet.
    ''' </summary>
    Private Sub lupSupplier_BoxLostFocus() Handles lupSupplier.BoxLostFocus
        ' The supplier's codes fill only empty, unsplit lookups, so codes already chosen are never
        ' overwritten. The VAT is then worked out again.
        If bLoading Or lupSupplier.Value = "" Then Exit Sub
        Dim objSupplier As New clsSupplier(lupSupplier.Value)
        If lupVatCode.Value = "" And Not lupVatCode.IsSplit And objSupplier.sVatCode <> "" Then lupVatCode.Value = objSupplier.sVatCode
        If lupAnalysis.Value = "" And Not lupAnalysis.IsSplit And objSupplier.sAnalysisCode <> "" Then lupAnalysis.Value = objSupplier.sAnalysisCode
        CalculateVat()
    End Sub

    Private Sub curAmount_BoxLostFocus() Handles curAmount.BoxLostFocus
        lupAnalysis.SplitChecksumAmount = curAmount.Value
        lupVatCode.SplitChecksumAmount = curAmount.Value
        CalculateVat()
    End Sub

    Private Sub lupVatCode_Changed(ByVal sText As String) Handles lupVatCode.Changed
        If Not bLoading Then CalculateVat()
    End Sub

    Private Sub lupVatCode_BoxLostFocus() Handles lupVatCode.BoxLostFocus
        CalculateVat()
    End Sub

    ''' <summary>
    ''' A VAT amount typed by hand is kept and only the total follows. Any later CalculateVat, from
    ''' the amount or VAT code, overwrites it.
    ''' </summary>
    Private Sub curVat_BoxLostFocus() Handles curVat.BoxLostFocus
        curTotal.Value = Math.Round(curAmount.Value + curVat.Value, 2)
    End Sub

    ''' <summary>
    ''' VAT is the net amount at the rate of the VAT code; with a VAT split, each part of the net
    ''' amount at the rate of its own code.
    ''' </summary>
    Private Sub CalculateVat()
        ' Example: a net amount of 200.00 at a code rated 20 gives 40.00 VAT and a total of
        ' 240.00. In a split, amounts "150;50" at rates 20 and 0 give 30.00. Rounding is done
        ' once, after summing. The amount list must have at least as many entries as the code
        ' list. With no code and no split, VAT and total are left as they are.
        Dim fVat As Double = 0
        If lupVatCode.IsSplit Then
            Dim asCodes() As String = lupVatCode.VatCodeSplit.Split(";"c)
            Dim asAmounts() As String = lupVatCode.AmountSplit.Split(";"c)
            For i As Integer = 0 To asCodes.Length - 1
                fVat += Val(asAmounts(i)) * DataAccess.dbGetVatRate(asCodes(i)) / 100
            Next
        ElseIf lupVatCode.Value <> "" Then
            fVat = curAmount.Value * DataAccess.dbGetVatRate(lupVatCode.Value) / 100
        Else
            Exit Sub
        End If
        curVat.Value = Math.Round(fVat, 2)
        curTotal.Value = Math.Round(curAmount.Value + curVat.Value, 2)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' The total is worked out again here so it matches net plus VAT even when neither box lost
        ' focus since the last change.
        curTotal.Value = Math.Round(curAmount.Value + curVat.Value, 2)
        ' Nothing is copied into the invoice object unless every check passes.
        If Not ValidateForm() Then Exit Sub

        With objPurchaseInvoice
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .fAmount = curAmount.Value
            .fVatAmount = curVat.Value
            .fTotalAmount = curTotal.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
            .bAnalysisIsSplit = lupAnalysis.IsSplit
            ' Only one analysis form is kept. A split clears the single code, and a single code
            ' leaves the split fields as they were.
            If .bAnalysisIsSplit Then
                .sAnalysisCodeSplit = lupAnalysis.NominalCodeSplit
                .sAnalysisAmountSplit = lupAnalysis.AmountSplit
                .sAnalysisCode = ""
            Else
                .sAnalysisCode = lupAnalysis.Value
            End If
            .bVatIsSplit = lupVatCode.IsSplit
            If .bVatIsSplit Then
                .sVatCodeSplit = lupVatCode.VatCodeSplit
                .sVatAmountSplit = lupVatCode.AmountSplit
                .sVatCode = ""
            Else
                .sVatCode = lupVatCode.Value
            End If
            ' Supplier, return flag, payment details and discount are set only for new invoices,
            ' matching the controls LoadControls locks. The bank is sent as "" when the invoice is
            ' not paid, even if the lookup holds the default bank.
            If Not bEdit Then
                .s3rdParty = lupSupplier.Value
                .bIncludeInReturn = chkIncludeInReturn.Checked
                .bIsPaid = chkPaid.Checked
                .sBankCode = IIf(chkPaid.Checked, lupBank.Value, "")
                .sChequeNo = txtChequeNo.Text
                .fDiscAmount = 0
            End If
        End With

        Dim bResult As Boolean
        Try
            If bEdit Then
                bResult = objPurchaseInvoice.SaveEdit()
            Else
                bResult = objPurchaseInvoice.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            ' A thrown error counts as a failed save, so the form stays open with its entries.
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Purchase invoice " & objPurchaseInvoice.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
            If Not bEdit Then RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "The purchase invoice was not saved successfully")
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, which is the only warning shown. A
    ''' zero net amount is refused, but a negative one passes.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If Not bEdit AndAlso lupSupplier.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the supplier")
            Return False
        End If
        If Not lupAnalysis.IsSplit AndAlso lupAnalysis.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the analysis code")
            Return False
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        ' A split must match the net amount to the penny. For example, 150 and 50.004 against
        ' 200.00 rounds to 0 and passes.
        If lupAnalysis.IsSplit AndAlso Math.Round(SplitTotal(lupAnalysis.AmountSplit) - curAmount.Value, 2) <> 0 Then
            clsMessage.ShowWarning("Invalid amount split", "Total of analysis split does not match with the net amount.")
            Return False
        End If
        If lupVatCode.IsSplit AndAlso Math.Round(SplitTotal(lupVatCode.AmountSplit) - curAmount.Value, 2) <> 0 Then
            clsMessage.ShowWarning("Invalid amount split", "Total of vat split does not match with the net amount.")
            Return False
        End If
        If Not bEdit AndAlso chkPaid.Checked AndAlso lupBank.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the bank the invoice was paid from")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Val turns blank or non-numeric parts into 0, so an empty split string totals 0.
    ''' </summary>
    Private Function SplitTotal(ByVal sAmountSplit As String) As Double
        Dim fTotal As Double = 0
        For Each sAmount As String In sAmountSplit.Split(";"c)
            fTotal += Val(sAmount)
        Next
        Return fTotal
    End Function
#End Region

End Class
