''' <summary>
''' Posts one office disbursement on a matter, or split across several matters, or edits or views
''' one. A memo disbursement is recorded against the matter without a bank payment. The
''' constructors show the form.
''' </summary>
Public Class frmDisbursementAdd

    Public Event OpenAgain()
    Public Event UpdateGrid()

    Private objDisbursement As clsDisbursement
    Private bEdit As Boolean
    Private bView As Boolean

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        objDisbursement = New clsDisbursement
        Me.Show()
        ' The working transaction date from the settings, when one is set, replaces the date
        ' picker's default.
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        ' A new disbursement starts on the default bank and as an outlay ("O"), one of the two
        ' types ValidateForm accepts.
        lupBankCode.Value = gsBank
        lupDisbType.Value = "O"
    End Sub

    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        ' bEdit and bView are always opposites here, while the parameterless constructor leaves
        ' both False, which btnOK_Click treats as adding.
        Me.bEdit = Not bView
        Me.bView = bView
        Me.Show()
        ' The stored disbursement is loaded before LoadControls copies its fields into the
        ' controls.
        objDisbursement = New clsDisbursement(lTransNo)
        LoadControls()
        If bView Then
            Me.Text = "Disbursement " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Disbursement " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        With objDisbursement
            dteTrans.Value = .dTransDate
            lupBankCode.Value = .sBankCode
            txtRefNo.Text = .sRefNo
            ' The client/matter control is set only when the disbursement has a client, and is
            ' left empty otherwise.
            If .sClient <> "" Then
                ctlClientMatter.ClientMatter = .sClient & "/" & .sMatter
            End If
            curAmount.Value = .fAmount
            lupDisbType.Value = .sDisbType
            lupOutlayAnal.Value = .sOutlayAnal
            lupThirdParty.Value = .s3rdParty
            chkIncludeInReturn.Checked = .bIncludeInReturn
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            txtDetail3.Text = .sDetail3
            txtDetail4.Text = .sDetail4
            txtDetail5.Text = .sDetail5
            ' A disbursement with no bank code was posted as a memo.
            chkMemo.Checked = (.sBankCode = "")
        End With
        ' The matter, memo flag and VAT code are fixed once posted: the edit procedure takes no
        ' new value for them.
        ctlClientMatter.Enabled = False
        chkMemo.Enabled = False
        lupVatCode.IsLocked = True
    End Sub

    Private Sub LockControls()
        ' Only the form's direct controls are disabled; Cancel stays active so the view can be
        ' closed.
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub chkMemo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMemo.CheckedChanged
        ' A memo has no bank payment, so the bank lookup is locked while Memo is ticked; because
        ' LoadControls sets the tick, a reloaded memo also gets a locked bank.
        lupBankCode.IsLocked = chkMemo.Checked
    End Sub

    ''' <summary>
    ''' The client/matter split must add up to the amount, so the split lookup is told the amount.
    ''' </summary>
    Private Sub curAmount_BoxLostFocus() Handles curAmount.BoxLostFocus
        ctlClientMatter.SplitVerifyAmount = curAmount.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Nothing is copied into the disbursement unless every check passes.
        If Not ValidateForm() Then Exit Sub

        With objDisbursement
            .dTransDate = dteTrans.Value.Date
            .bIsMemo = chkMemo.Checked
            ' A memo is stored with an empty bank code, which is how LoadControls recognises it as
            ' a memo when it is reloaded.
            .sBankCode = IIf(chkMemo.Checked, "", lupBankCode.Value)
            .sRefNo = txtRefNo.Text
            .fAmount = curAmount.Value
            .sDisbType = lupDisbType.Value
            .sVatCode = lupVatCode.Value
            .sOutlayAnal = lupOutlayAnal.Value
            .s3rdParty = lupThirdParty.Value
            .bIncludeInReturn = chkIncludeInReturn.Checked
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
            .sForeignCurr = curAmount.ForeignCurr
            .fForeignAmt = curAmount.ForeignAmt
            .bIsLinkedDisb = False
            ' When editing, the client, matter and split are left as loaded, which matches the
            ' disabled client/matter control.
            If Not bEdit Then
                .bSplit = ctlClientMatter.Split
                ' A split stores the ';'-separated clients, matters and amounts from the control;
                ' otherwise a single client and matter are stored.
                If .bSplit Then
                    .sClientSplit = ctlClientMatter.SplitClient
                    .sMatterSplit = ctlClientMatter.SplitMatter
                    .sAmountSplit = ctlClientMatter.SplitAmount
                Else
                    .sClient = ctlClientMatter.Client
                    .sMatter = ctlClientMatter.Matter
                End If
            End If
        End With

        Dim bResult As Boolean
        ' Any exception from saving is logged and treated as a failed save, so the form stays open
        ' with the entered values.
        Try
            If bEdit Then
                bResult = objDisbursement.SaveEdit()
            Else
                bResult = objDisbursement.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Disbursement " & objDisbursement.lTransNo & " was saved")
            ' The grid is told to refresh before the form closes; OpenAgain is raised afterwards,
            ' and only for a new disbursement, so the caller can start the next one.
            RaiseEvent UpdateGrid()
            Me.Close()
            If Not bEdit Then RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Disbursement was not saved successfully")
        End If
    End Sub

    Private Function ValidateForm() As Boolean
        If Not bEdit Then
            ' When adding, a single (non-split) disbursement needs a client; a split is instead
            ' checked against the amount further down.
            If Not ctlClientMatter.Split AndAlso ctlClientMatter.Client = "" Then
                clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter of the disbursement")
                Return False
            End If
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        If Not bEdit AndAlso ctlClientMatter.Split Then
            If Not SplitTotalMatches(ctlClientMatter.SplitAmount, curAmount.Value) Then
                clsMessage.ShowWarning("Invalid amount split", "Total of split does not match with the amount already entered on the transaction. Please recheck.")
                Return False
            End If
        End If
        ' Only the types "O" and "E" pass; an empty or any other value is rejected.
        If lupDisbType.Value <> "O" And lupDisbType.Value <> "E" Then
            clsMessage.ShowWarning("Invalid type", "Please select the disbursement type (Outlay or Expense)")
            Return False
        End If
        ' A VAT code is demanded only for a new expense, because the VAT lookup is locked when
        ' editing.
        If Not bEdit AndAlso lupDisbType.Value = "E" AndAlso lupVatCode.Value = "" Then
            clsMessage.ShowWarning("Invalid VAT code", "An expense disbursement needs a VAT code")
            Return False
        End If
        ' A bank is required unless the disbursement is a memo.
        If Not chkMemo.Checked AndAlso lupBankCode.Value = "" Then
            clsMessage.ShowWarning("Invalid bank", "Please select the bank the disbursement is paid from")
            Return False
        End If
        Return True
    End Function
#End Region

#Region "Shared"
    ''' <summary>
    ''' True when the ';'-separated split amounts add up to fTotal (to the penny).
    ''' </summary>
    Public Shared Function SplitTotalMatches(ByVal sAmountSplit As String, ByVal fTotal As Double) As Boolean
        Dim fSum As Double = 0
        ' A split string that is Nothing or empty fails the check.
        If sAmountSplit = Nothing Then Return False
        For Each sAmount As String In sAmountSplit.Split(";"c)
            ' Val takes the leading number of each piece, so an empty piece, such as one after a
            ' trailing ';', adds 0.
            fSum += Val(sAmount)
        Next
        ' The difference is rounded to two places, so only a difference under half a penny passes:
        ' "10.50;4.50" against 15 gives 0 and passes, while "10;4.99" against 15 gives -0.01 and
        ' fails.
        Return Math.Abs(Math.Round(fSum - fTotal, 2)) < 0.005
    End Function
#End Region

End Class
