''' <summary>
''' Posts one cash receipt from a client against a matter (office account), or edits or views one.
''' frmProformaCashReceivedAdd uses the same form for proforma cash received, with the fees, VAT
''' and outlays the receipt pays. The constructors show the form.
''' </summary>
Public Class frmCashReceivedAdd

    ''' <summary>
    ''' Raised only after a new receipt is saved, never after an edit, so the caller can open a
    ''' fresh form for the next one.
    ''' </summary>
    Public Event OpenAgain()
    Public Event UpdateGrid()

    ''' <summary>
    ''' Protected, so a derived form can reach the receipt.
    ''' </summary>
    Protected objCashReceived As clsCashReceived
    ''' <summary>
    ''' A new receipt has both flags False; an opened one has exactly one of them True.
    ''' </summary>
    Private bEdit As Boolean
    Private bView As Boolean

#Region "Constructors"
    Public Sub New()
        ' The public parameterless constructor always makes an ordinary, non-proforma receipt.
        Me.New(False)
    End Sub

    ''' <summary>
    ''' A new receipt; bIsProforma shows the fees/VAT/outlays boxes and saves it as proforma.
    ''' </summary>
    Protected Sub New(ByVal bIsProforma As Boolean)
        InitializeComponent()
        objCashReceived = New clsCashReceived
        objCashReceived.bIsProforma = bIsProforma
        If bIsProforma Then
            Me.Text = "Proforma Cash Received"
            ' The fees, VAT and outlays boxes are shown only for proforma receipts, and only then
            ' does ValidateForm check that they add up.
            For Each c As Control In New Control() {lblFees, curFees, lblVat, curVat, lblOutlays, curOutlays}
                c.Visible = True
            Next
        End If
        Me.Show()
        If gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
    End Sub

    ''' <summary>
    ''' A receipt that is allocated, transferred or lodged cannot be edited
    ''' (dbValidateCashReceivedEdit): it opens for viewing instead.
    ''' </summary>
    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        ' An edit that dbValidateCashReceivedEdit refuses becomes a view, and the warning appears
        ' before the form does.
        If Not bView AndAlso Not DataAccess.dbValidateCashReceivedEdit(lTransNo) Then
            clsMessage.ShowWarning("Cannot edit cash received", "Cash received " & lTransNo & " has been allocated or transferred and cannot be edited.")
            bView = True
        End If
        ' Set after the possible switch to view, so bEdit is True only for an edit that was
        ' allowed.
        Me.bEdit = Not bView
        Me.bView = bView
        Me.Show()
        ' The receipt is loaded after Show, so the boxes are filled on a form that is already
        ' visible.
        objCashReceived = New clsCashReceived(lTransNo)
        LoadControls()
        If bView Then
            Me.Text = "Cash Received " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Cash Received " & lTransNo & " (Edit)"
        End If
    End Sub
#End Region

#Region "Form"
    Private Sub LoadControls()
        With objCashReceived
            ' Unlike the add path, the date is always taken from the receipt, with no check for an
            ' unset Date.
            dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            ' The client/matter box is filled only when the receipt has a client.
            If .sClient <> "" Then
                ctlClientMatter.ClientMatter = .sClient & "/" & .sMatter
            End If
            curAmount.Value = .fAmount
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            txtDetail3.Text = .sDetail3
            txtDetail4.Text = .sDetail4
            txtDetail5.Text = .sDetail5
        End With
        ' The edit procedure takes no new matter or discount.
        ctlClientMatter.Enabled = False
        curDiscount.Enabled = False
    End Sub

    Private Sub LockControls()
        ' Disables every control placed directly on the form except Cancel and hides OK, so a
        ' viewed receipt cannot be saved.
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Not ValidateForm() Then Exit Sub

        With objCashReceived
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .fAmount = curAmount.Value
            .sDetail1 = txtDetail1.Text
            .sDetail2 = txtDetail2.Text
            .sDetail3 = txtDetail3.Text
            .sDetail4 = txtDetail4.Text
            .sDetail5 = txtDetail5.Text
            ' An edit changes only the date, reference, amount and details; the client, matter,
            ' discount, split amounts and foreign currency stay as loaded.
            If Not bEdit Then
                .sClient = ctlClientMatter.Client
                .sMatter = ctlClientMatter.Matter
                .fDiscountAmount = curDiscount.Value
                .fFeesAmount = curFees.Value
                .fVatAmount = curVat.Value
                .fOutlaysAmount = curOutlays.Value
                .sForeignCurr = curAmount.ForeignCurr
                .fForeignAmt = curAmount.ForeignAmt
                ' A receipt entered here is for one matter, so it is never saved as split.
                .bSplit = False
            End If
        End With

        Dim bResult As Boolean
        ' Any exception from the save is logged and treated as a failure, which keeps the form
        ' open with a warning.
        Try
            If bEdit Then
                bResult = objCashReceived.SaveEdit()
            Else
                bResult = objCashReceived.Save()
            End If
        Catch ex As Exception
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Cash received " & objCashReceived.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
            ' OpenAgain follows only a new receipt, after the form has closed.
            If Not bEdit Then RaiseEvent OpenAgain()
        Else
            clsMessage.ShowWarning("Action failed", "Cash received was not saved successfully")
        End If
    End Sub

    Private Function ValidateForm() As Boolean
        ' Client and matter are required only for new receipts, since edits cannot change them.
        If Not bEdit AndAlso ctlClientMatter.Client = "" Then
            clsMessage.ShowWarning("Invalid CLIENT/MATTER", "Please select the client and matter of the receipt")
            Return False
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Return False
        End If
        If objCashReceived.bIsProforma Then
            ' The receipt is split over the fees, VAT and outlays it pays.
            Dim fParts As Double = curFees.Value + curVat.Value + curOutlays.Value
            ' A sum of 0 skips the check, so a proforma receipt may be saved unsplit. An amount of
            ' 1230.00 with fees 1000.00 and VAT 230.00 passes; VAT 229.99 leaves a difference of
            ' 0.01 and fails.
            If fParts <> 0 AndAlso Math.Abs(Math.Round(fParts - curAmount.Value, 2)) >= 0.005 Then
                clsMessage.ShowWarning("Invalid amount split", "Fees, VAT and outlays must add up to the amount received.")
                Return False
            End If
        End If
        Return True
    End Function
#End Region

End Class
