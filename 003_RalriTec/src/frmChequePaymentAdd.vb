''' <summary>
''' Adds an office cheque payment, or edits or views a bank and cash entry of either type (the cash
''' receipts list opens its entries here too). The analysis may be split over several nominal
''' codes when adding. The constructors show the form.
''' </summary>
Public Class frmChequePaymentAdd

    Public Event OpenAgain(ByVal sBank As String)
    Public Event UpdateGrid()

    Private objBankAndCashEntry As clsBankAndCashEntry
    Private bEdit As Boolean

#Region "Constructors"
    ''' <summary>
    ''' Add. sBank is the bank of the previous payment when the form reopens after a save;
    ''' Nothing gives the default office bank.
    ''' </summary>
    Public Sub New(ByVal sBank As String)
        InitializeComponent()
        objBankAndCashEntry = New clsBankAndCashEntry
        objBankAndCashEntry.sType = "P"
        Me.Show()
        If sBank = "" Then
            sBank = gobjSystemSettings("DEFAULTOFFICEBANK").StringValue
            If sBank = "" Then sBank = gsBank
        End If
        lupBankCode.Value = sBank
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

    ''' <summary>
    ''' Edit (bView False) or view an existing entry. An entry that can no longer be edited opens
    ''' for viewing.
    ''' </summary>
    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        If Not bView AndAlso Not DataAccess.dbValidateBankandCashEntryEdit(lTransNo) Then
            clsMessage.ShowWarning("Edit not allowed", "This entry has been cancelled, lodged or reconciled and can only be viewed")
            bView = True
        End If
        bEdit = Not bView
        Me.Show()
        objBankAndCashEntry = New clsBankAndCashEntry(lTransNo)
        With objBankAndCashEntry
            lupBankCode.Value = .sBankCode
            dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            txtPayee.Text = .sPayee
            txtDetail.Text = .sDetail
            curAmount.Value = .fAmount
            lupNominalCode.Value = .sNominalCode
            lupThirdParty.Value = .s3rdParty
            chkIncludeInReturn.Checked = .bIncludeInReturn
            If .sType = "R" Then
                Me.Text = "Cash Receipt"
                lblPayee.Text = "Received From"
            End If
        End With
        Me.Text = Me.Text & " " & lTransNo & IIf(bView, " (View)", " (Edit)")
        ' Bank and analysis stay as posted.
        lupBankCode.IsLocked = True
        lupNominalCode.IsLocked = True
        If bView Then
            For Each c As Control In Me.Controls
                If Not c Is btnCancel Then c.Enabled = False
            Next
            btnOK.Visible = False
            btnCancel.Text = "Close"
        End If
    End Sub
#End Region

    Private Sub curAmount_BoxLostFocus() Handles curAmount.BoxLostFocus
        ' The analysis split must add up to the amount.
        lupNominalCode.SplitChecksumAmount = curAmount.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lupBankCode.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the bank")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty entry is not allowed", "It is not possible to save an entry with an amount of 0.00")
            Exit Sub
        End If
        If Not bEdit Then
            If Not lupNominalCode.IsSplit AndAlso lupNominalCode.Value = "" Then
                clsMessage.ShowWarning("Invalid analysis", "Please select the nominal code or split the analysis")
                Exit Sub
            End If
            If lupNominalCode.IsSplit AndAlso Not SplitMatches(lupNominalCode.AmountSplit, curAmount.Value) Then
                clsMessage.ShowWarning("Invalid analysis split", "The analysis split total must match with the amount entered on the transaction screen")
                Exit Sub
            End If
        End If

        With objBankAndCashEntry
            .sBankCode = lupBankCode.Value
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .sPayee = txtPayee.Text
            .sDetail = txtDetail.Text
            .fAmount = curAmount.Value
            .s3rdParty = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
            If Not bEdit Then
                .bNominalIsSplit = lupNominalCode.IsSplit
                .sNominalCode = lupNominalCode.Value
                .sNominalSplit = lupNominalCode.NominalCodeSplit
                .sAmountSplit = lupNominalCode.AmountSplit
                .sForeignCurr = curAmount.ForeignCurr
                .fForeignAmt = curAmount.ForeignAmt
            End If
        End With

        Dim bResult As Boolean
        Try
            If bEdit Then
                bResult = objBankAndCashEntry.SaveEdit()
            Else
                bResult = objBankAndCashEntry.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Entry " & objBankAndCashEntry.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
            If Not bEdit Then RaiseEvent OpenAgain(objBankAndCashEntry.sBankCode)
        Else
            clsMessage.ShowWarning("Action failed", "Transaction was not saved successfully")
        End If
    End Sub

    ''' <summary>
    ''' True when the ";"-joined split amounts add up to the amount.
    ''' </summary>
    Friend Shared Function SplitMatches(ByVal sAmountSplit As String, ByVal fAmount As Double) As Boolean
        Dim fTotal As Double
        For Each s As String In (sAmountSplit & "").Split(";"c)
            fTotal += Val(s)
        Next
        Return Math.Round(fTotal - fAmount, 2) = 0
    End Function

End Class
