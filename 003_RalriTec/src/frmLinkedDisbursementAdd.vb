''' <summary>
''' Posts one linked disbursement: a supplier's invoice charged to a matter (or split across
''' matters), entered on the supplier's account and, when paid now, paid from the bank. Also edits
''' or views one. The constructors show the form.
''' </summary>
Public Class frmLinkedDisbursementAdd

    Public Event UpdateGrid()

    Private objDisbursement As clsDisbursement
    ''' <summary>
    ''' Decides whether SaveEdit or Save runs and which fields btnOK_Click copies into the
    ''' disbursement.
    ''' </summary>
    Private bEdit As Boolean
    Private bView As Boolean

#Region "Constructors"
    Public Sub New()
        InitializeComponent()
        objDisbursement = New clsDisbursement
        ' Marks the new disbursement as linked, whereas frmDisbursementAdd clears the same flag.
        objDisbursement.bIsLinkedDisb = True
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupBankCode.Value = gsBank
        lupDisbType.Value = "O"
        ' The bank stays locked until the invoice is ticked as paid; see
        ' chkInvPaid_CheckedChanged.
        lupBankCode.IsLocked = True
    End Sub

    ''' <summary>
    ''' A linked disbursement that is billed or paid cannot be edited
    ''' (dbValidateLinkedDisbursementEdit): it opens for viewing instead.
    ''' </summary>
    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        ' This check runs before the form is shown or the disbursement is loaded, so a refused
        ' edit shows its warning and then opens as a view; a transaction number of 0 or less skips
        ' the check.
        If Not bView AndAlso lTransNo > 0 AndAlso Not DataAccess.dbValidateLinkedDisbursementEdit(lTransNo) Then
            clsMessage.ShowWarning("Cannot edit disbursement", "Linked disbursement " & lTransNo & " has been billed, paid or transferred and cannot be edited.")
            bView = True
        End If
        Me.bEdit = Not bView
        Me.bView = bView
        Me.Show()
        objDisbursement = New clsDisbursement(lTransNo)
        ' The flag is set again after loading so that a save treats the disbursement as linked.
        objDisbursement.bIsLinkedDisb = True
        LoadControls()
        If bView Then
            Me.Text = "Linked Disbursement " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Linked Disbursement " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        With objDisbursement
            dteTrans.Value = .dTransDate
            ' The supplier is kept in the third-party field.
            lupSupplier.Value = .s3rdParty
            txtRefNo.Text = .sRefNo
            If .sClient <> "" Then
                ctlClientMatter.ClientMatter = .sClient & "/" & .sMatter
            End If
            curAmount.Value = .fAmount
            lupDisbType.Value = .sDisbType
            lupAnalysisCode.Value = .sAnalysisCode
            lupOutlayAnal.Value = .sOutlayAnal
            chkIncludeInReturn.Checked = .bIncludeInReturn
            lupBankCode.Value = .sBankCode
            ' An invoice counts as paid when it has a bank code; ticking the box here also unlocks
            ' the bank lookup through chkInvPaid_CheckedChanged, although the lookup is disabled
            ' just below.
            chkInvPaid.Checked = (.sBankCode <> "")
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            txtDetail3.Text = .sDetail3
            txtDetail4.Text = .sDetail4
            txtDetail5.Text = .sDetail5
        End With
        ' Only the amount, reference, date, outlay analysis and details can be changed.
        For Each c As Control In New Control() {lupSupplier, ctlClientMatter, lupVatCode, curDiscount, lupDisbType, lupAnalysisCode, chkIncludeInReturn, chkInvPaid, lupBankCode}
            c.Enabled = False
        Next
    End Sub

    Private Sub LockControls()
        ' Disables every direct control except Cancel, which becomes Close.
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub chkInvPaid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInvPaid.CheckedChanged
        ' A bank is needed only for a paid invoice, so the lookup is locked while the box is
        ' clear.
        lupBankCode.IsLocked = Not chkInvPaid.Checked
    End Sub

    Private Sub curAmount_BoxLostFocus() Handles curAmount.BoxLostFocus
        ' Passes the total to the split lookup so it can check the split amounts against it, as
        ' frmDisbursementAdd does.
        ctlClientMatter.SplitVerifyAmount = curAmount.Value
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateForm() Then Exit Sub

        ' Fields that can change in both modes are copied first; the rest are copied only when
        ' adding, matching the controls LoadControls disables.
        With objDisbursement
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .fAmount = curAmount.Value
            .sOutlayAnal = lupOutlayAnal.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
            If Not bEdit Then
                .s3rdParty = lupSupplier.Value
                .sVatCode = lupVatCode.Value
                .fDiscAmount = curDiscount.Value
                .sDisbType = lupDisbType.Value
                .sAnalysisCode = lupAnalysisCode.Value
                .bIncludeInReturn = chkIncludeInReturn.Checked
                .bInvPaid = chkInvPaid.Checked
                ' An unpaid invoice is stored with an empty bank code, which LoadControls later
                ' reads as unpaid.
                .sBankCode = IIf(chkInvPaid.Checked, lupBankCode.Value, "")
                .sForeignCurr = curAmount.ForeignCurr
                .fForeignAmt = curAmount.ForeignAmt
                ' A split stores the ';'-separated clients, matters and amounts; otherwise one
                ' client and matter are stored.
                .bSplit = ctlClientMatter.Split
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
        ' Exceptions from saving are logged and treated as a failure, so the form stays open.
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
            clsMessage.ShowInfo("Action successful", "Linked disbursement " & objDisbursement.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
        Else
            clsMessage.ShowWarning("Action failed", "Linked disbursement was not saved successfully")
        End If
    End Sub

    Private Function ValidateForm() As Boolean
        ' The supplier and client are checked only when adding, since both are fixed when editing.
        If Not bEdit Then
            If lupSupplier.Value = "" Then
                clsMessage.ShowWarning("Invalid supplier", "Please select the supplier whose invoice this is")
                Return False
            End If
            If Not ctlClientMatter.Split AndAlso ctlClientMatter.Client = "" Then
                clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter of the disbursement")
                Return False
            End If
        End If
        ' A zero amount fails in both modes.
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        If Not bEdit Then
            ' Uses the same half-penny total check as frmDisbursementAdd.
            If ctlClientMatter.Split AndAlso Not frmDisbursementAdd.SplitTotalMatches(ctlClientMatter.SplitAmount, curAmount.Value) Then
                clsMessage.ShowWarning("Invalid amount split", "Total of split does not match with the amount already entered on the transaction. Please recheck.")
                Return False
            End If
            If lupDisbType.Value <> "O" And lupDisbType.Value <> "E" Then
                clsMessage.ShowWarning("Invalid type", "Please select the disbursement type (Outlay or Expense)")
                Return False
            End If
            ' A bank is required only when the invoice is marked paid.
            If chkInvPaid.Checked AndAlso lupBankCode.Value = "" Then
                clsMessage.ShowWarning("Invalid bank", "Please select the bank the invoice is paid from")
                Return False
            End If
        End If
        Return True
    End Function
#End Region

End Class
