''' <summary>
''' Pays a supplier from a bank account, or edits or views a payment. A new payment can be
''' allocated at once to the supplier's unpaid invoices (the Allocate column). The constructors
''' show the form.
''' </summary>
Public Class frmPurchasePaymentAdd

    ''' <summary>
    ''' The bank code of the saved payment is passed on, so the next payment form can open on the
    ''' same bank.
    ''' </summary>
    Public Event OpenAgain(ByVal sBankCode As String)
    Public Event UpdateGrid()

    Private objPurchasePayment As clsPurchasePayment
    Private bEdit As Boolean

#Region "Constructors"
    ''' <summary>
    ''' A new payment with no bank given starts on the default office bank, or on none when that
    ''' setting is missing.
    ''' </summary>
    Public Sub New()
        Me.New(DefaultBank())
    End Sub

    Public Sub New(ByVal sBankCode As String)
        InitializeComponent()
        objPurchasePayment = New clsPurchasePayment
        Me.Text = "Pay Supplier"
        Me.Show()
        If gobjSystemSettings IsNot Nothing AndAlso gobjSystemSettings.dTransactionDate <> Nothing Then dteTrans.Value = gobjSystemSettings.dTransactionDate
        lupBank.Value = sBankCode
    End Sub

    ''' <summary>
    ''' A saved payment's fields are loaded, then the controls this mode does not save are disabled.
    ''' These are the allocation grid, bank, discount and details 2 to 5.
    ''' </summary>
    Public Sub New(ByVal lTransNo As Long, ByVal bView As Boolean)
        InitializeComponent()
        Me.Show()
        objPurchasePayment = New clsPurchasePayment(lTransNo)
        With objPurchasePayment
            If .dTransDate <> Nothing Then dteTrans.Value = .dTransDate
            txtRefNo.Text = .sRefNo
            lupBank.Value = .sBankCode
            lupSupplier.Value = .s3rdParty
            curAmount.Value = .fAmount
            txtDetail1.Text = .sDetail1
            txtDetail2.Text = .sDetail2
            txtDetail3.Text = .sDetail3
            txtDetail4.Text = .sDetail4
            txtDetail5.Text = .sDetail5
            chkIncludeInReturn.Checked = .bIncludeInReturn
        End With
        ' Allocation of a saved payment is done from the list (Allocate); the edit procedure
        ' takes no new bank, discount or details 2 to 5.
        grdInvoices.Visible = False
        lupBank.IsLocked = True
        curDiscount.Enabled = False
        For Each c As Control In New Control() {txtDetail2, txtDetail3, txtDetail4, txtDetail5}
            c.Enabled = False
        Next
        ' A payment that CanEdit refuses opens as a view instead, with a warning, and bEdit stays
        ' False.
        If Not bView AndAlso Not objPurchasePayment.CanEdit() Then
            clsMessage.ShowWarning("Edit not allowed", "Payment " & lTransNo & " cannot be edited. It is shown for viewing only.")
            bView = True
        End If
        bEdit = Not bView
        If bView Then
            Me.Text = "Supplier Payment " & lTransNo & " (View)"
            LockControls()
        Else
            Me.Text = "Supplier Payment " & lTransNo & " (Edit)"
        End If
    End Sub

    ''' <summary>
    ''' Returns "" when there are no system settings or no DEFAULTOFFICEBANK setting.
    ''' frmPurchaseInvoiceAdd also uses this for a paid invoice with no bank chosen.
    ''' </summary>
    Friend Shared Function DefaultBank() As String
        If gobjSystemSettings Is Nothing Then Return ""
        Dim objSetting As clsSystemSetting = gobjSystemSettings("DEFAULTOFFICEBANK")
        If objSetting Is Nothing Then Return ""
        Return objSetting.StringValue
    End Function
#End Region

#Region "Form"
    Private Sub LockControls()
        For Each c As Control In Me.Controls
            If Not c Is btnCancel Then c.Enabled = False
        Next
        btnOK.Visible = False
        btnCancel.Text = "Close"
    End Sub

    ''' <summary>
    ''' Lists the supplier's invoices that are not fully paid, each with what is still owed.
    ''' </summary>
    Private Sub lupSupplier_BoxLostFocus() Handles lupSupplier.BoxLostFocus
        ' Invoices are listed only for a new payment. For a loaded payment the grid is hidden, and
        ' an edit skips this step.
        If bEdit Or Not grdInvoices.Visible Then Exit Sub
        frmPurchaseAllocate.ShowInvoices(grdInvoices, lupSupplier.Value)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' EndEdit commits an allocation still being typed before it is read.
        grdInvoices.EndEdit()
        If lupSupplier.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the supplier")
            Exit Sub
        End If
        If lupBank.Value = "" Then
            clsMessage.ShowWarning("Required field", "Please select the bank")
            Exit Sub
        End If
        If curAmount.Value = 0 Then
            clsMessage.ShowWarning("Empty transaction is not allowed", "It is not possible to post a transaction with an amount of 0.00")
            Exit Sub
        End If

        Dim sInvNoSplit As String = ""
        Dim sAmountSplit As String = ""
        If Not bEdit Then
            ' Allocations may use the amount plus the discount. For example, 95.00 paid with 5.00
            ' discount can clear 100.00 owed. An edit skips this, and its lists stay "".
            If Not frmPurchaseAllocate.ReadAllocations(grdInvoices, curAmount.Value + curDiscount.Value, sInvNoSplit, sAmountSplit) Then Exit Sub
        End If

        With objPurchasePayment
            .dTransDate = dteTrans.Value.Date
            .sRefNo = txtRefNo.Text
            .s3rdParty = lupSupplier.Value
            .fAmount = curAmount.Value
            .sDetail1 = txtDetail1.Text
            .bIncludeInReturn = chkIncludeInReturn.Checked
            ' Bank, discount, total, details 2 to 5 and the allocation lists are set only for a
            ' new payment. These match the controls the edit constructor disables. The total is
            ' the amount paid plus the discount.
            If Not bEdit Then
                .sBankCode = lupBank.Value
                .fDiscAmount = curDiscount.Value
                .fTotalAmount = curAmount.Value + curDiscount.Value
                .sDetail2 = txtDetail2.Text
                .sDetail3 = txtDetail3.Text
                .sDetail4 = txtDetail4.Text
                .sDetail5 = txtDetail5.Text
                .sAllocInvNoSplit = sInvNoSplit
                .sAllocAmountSplit = sAmountSplit
            End If
        End With

        Dim bResult As Boolean
        Try
            If bEdit Then
                bResult = objPurchasePayment.SaveEdit()
            Else
                bResult = objPurchasePayment.Save()
            End If
        Catch ex As Exception
            ' A thrown error counts as a failed save, so the warning shows and the form stays
            ' open.
            LogError(ex)
            bResult = False
        End Try

        If bResult Then
            clsMessage.ShowInfo("Action successful", "Supplier payment " & objPurchasePayment.lTransNo & " was saved")
            RaiseEvent UpdateGrid()
            Me.Close()
            ' OpenAgain is raised only for a new payment, after the form has closed.
            If Not bEdit Then RaiseEvent OpenAgain(objPurchasePayment.sBankCode)
        Else
            clsMessage.ShowWarning("Action failed", "The supplier payment was not saved successfully")
        End If
    End Sub
#End Region

End Class
