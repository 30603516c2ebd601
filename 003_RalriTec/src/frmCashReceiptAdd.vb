''' <summary>
''' Adds an office cash receipt. Receipts wait in the cash account until they are lodged to a bank
''' (Lodgements); they are edited and viewed in frmChequePaymentAdd. The constructor shows the form.
''' </summary>
Public Class frmCashReceiptAdd

    ''' <summary>
    ''' Raised after a successful save and close, so the caller can open a fresh form for the next
    ''' receipt.
    ''' </summary>
    Public Event OpenAgain()
    Public Event UpdateGrid()

    Public Sub New()
        InitializeComponent()
        Me.Show()
        ' The bank defaults to the cash account gsCash, because receipts wait there until they are
        ' lodged.
        lupBankCode.Value = gsCash
        ' A Date compared with Nothing is compared with its default value, so the picker keeps its
        ' own starting date unless a transaction date is set.
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

    Private Sub curAmount_BoxLostFocus() Handles curAmount.BoxLostFocus
        ' The split's checksum follows the amount each time the amount box loses focus, so a split
        ' entered afterwards is checked against the current total.
        lupNominalCode.SplitChecksumAmount = curAmount.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The checks run in order: bank, non-zero amount, a nominal code or a split, and then a
        ' split total that matches the amount.
        If lupBankCode.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the bank or cash account")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty entry is not allowed", "It is not possible to save an entry with an amount of 0.00")
            Exit Sub
        End If
        If Not lupNominalCode.IsSplit AndAlso lupNominalCode.Value = "" Then
            clsMessage.ShowWarning("Invalid analysis", "Please select the nominal code or split the analysis")
            Exit Sub
        End If
        If lupNominalCode.IsSplit AndAlso Not frmChequePaymentAdd.SplitMatches(lupNominalCode.AmountSplit, curAmount.Value) Then
            clsMessage.ShowWarning("Invalid analysis split", "The analysis split total must match with the amount entered on the transaction screen")
            Exit Sub
        End If

        Dim objBankAndCashEntry As New clsBankAndCashEntry
        With objBankAndCashEntry
            ' "R" marks the entry as a receipt.
            .sType = "R"
            .sBankCode = lupBankCode.Value
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .sPayee = txtPayee.Text
            .sDetail = txtDetail.Text
            .fAmount = curAmount.Value
            .s3rdParty = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
            ' The single code and both split strings are all stored, and bNominalIsSplit tells
            ' which of them applies.
            .bNominalIsSplit = lupNominalCode.IsSplit
            .sNominalCode = lupNominalCode.Value
            .sNominalSplit = lupNominalCode.NominalCodeSplit
            .sAmountSplit = lupNominalCode.AmountSplit
            .sForeignCurr = curAmount.ForeignCurr
            .fForeignAmt = curAmount.ForeignAmt
        End With

        Dim bResult As Boolean
        ' An exception from Save is logged and treated as a failed save, so the form stays open
        ' and shows the warning.
        Try
            bResult = objBankAndCashEntry.Save()
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Entry " & objBankAndCashEntry.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            ' The form closes before OpenAgain is raised, so a new form does not open beside this
            ' one.
            Me.Close()
            RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not saved successfully")
        End If
    End Sub

End Class
