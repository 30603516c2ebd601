''' <summary>
''' Adds a recurring cheque payment: the payment is due on the first date and then every so many
''' months, for the given number of payments. The constructor shows the form.
''' </summary>
Public Class frmRecurringBankPaymentAdd

    ''' <summary>
    ''' Raised only after Save succeeds and before the form closes, so a listening grid can reload
    ''' and show the new entry.
    ''' </summary>
    Public Event UpdateGrid()

    Public Sub New()
        InitializeComponent()
        ' Show is modeless, so the caller gets control back straight away, and the defaults below
        ' are set after the form is already on screen.
        Me.Show()
        ' A non-empty DEFAULTOFFICEBANK setting takes precedence, and an empty one falls back to
        ' gsBank.
        If gobjSystemSettings("DEFAULTOFFICEBANK").StringValue <> "" Then
            lupBankCode.Value = gobjSystemSettings("DEFAULTOFFICEBANK").StringValue
        Else
            lupBankCode.Value = gsBank
        End If
        ' A transaction date left at Nothing leaves dteStart at its own initial value.
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteStart.Value = gobjSystemSettings.dTransactionDate
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtDescription.Text.Trim = "" Then
            clsMessage.ShowWarning("Invalid description", "Please enter a description of the recurring payment")
            Exit Sub
        End If
        If lupBankCode.Value = "" Or lupNominalCode.Value = "" Then
            clsMessage.ShowWarning("Invalid analysis", "Please select the bank and the nominal code")
            Exit Sub
        End If
        ' Only an exact zero is refused, so a negative amount passes this check.
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty entry is not allowed", "It is not possible to save an entry with an amount of 0.00")
            Exit Sub
        End If

        Dim objRecurring As New clsRecurringChequePayment
        With objRecurring
            .sDescription = txtDescription.Text
            .sLogCode = lupBankCode.Value
            .sNomCode = lupNominalCode.Value
            .sRefNo = txtRefNo.Text
            .sPayee = txtPayee.Text
            .sDetail = txtDetail.Text
            .fAmount = curAmount.Value
            .s3rdParty = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
            ' Date drops the time part, so the schedule starts at midnight of the chosen day.
            .dStart = dteStart.Value.Date
            ' The numeric controls return Decimal, and CInt rounds any fraction to the nearest
            ' whole number, taking the even one on a tie.
            .iInterval = CInt(nudInterval.Value)
            .iIterations = CInt(nudIterations.Value)
        End With

        ' lID is read back after Save for the message, and on failure the form stays open with
        ' everything still entered.
        If objRecurring.Save() Then
            clsMessage.ShowInfo("Action successful", "Recurring cheque payment " & objRecurring.lID & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Recurring cheque payment was not saved successfully")
        End If
    End Sub

End Class
