<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseInvoiceAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTrans = New System.Windows.Forms.Label()
        Me.dteTrans = New System.Windows.Forms.DateTimePicker()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblSupplier = New System.Windows.Forms.Label()
        Me.lupSupplier = New RalriTec.ctlLookup()
        Me.lblAnalysis = New System.Windows.Forms.Label()
        Me.lupAnalysis = New RalriTec.ctlLookup()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblVatCode = New System.Windows.Forms.Label()
        Me.lupVatCode = New RalriTec.ctlLookup()
        Me.lblVat = New System.Windows.Forms.Label()
        Me.curVat = New RalriTec.ctlCurrencyBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.txtDetail3 = New System.Windows.Forms.TextBox()
        Me.txtDetail4 = New System.Windows.Forms.TextBox()
        Me.txtDetail5 = New System.Windows.Forms.TextBox()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
        Me.chkPaid = New System.Windows.Forms.CheckBox()
        Me.lblBank = New System.Windows.Forms.Label()
        Me.lupBank = New RalriTec.ctlLookup()
        Me.lblChequeNo = New System.Windows.Forms.Label()
        Me.txtChequeNo = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 19)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(110, 13)
        Me.lblTrans.TabIndex = 0
        Me.lblTrans.Text = "Date"
        '
        'dteTrans
        '
        Me.dteTrans.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteTrans.Location = New System.Drawing.Point(130, 15)
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Size = New System.Drawing.Size(110, 20)
        Me.dteTrans.TabIndex = 1
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 49)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(110, 13)
        Me.lblRefNo.TabIndex = 2
        Me.lblRefNo.Text = "Reference"
        '
        'txtRefNo
        '
        Me.txtRefNo.MaxLength = 10
        Me.txtRefNo.Location = New System.Drawing.Point(130, 45)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 3
        '
        'lblSupplier
        '
        Me.lblSupplier.AutoSize = True
        Me.lblSupplier.Location = New System.Drawing.Point(12, 79)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(110, 13)
        Me.lblSupplier.TabIndex = 4
        Me.lblSupplier.Text = "Supplier"
        '
        'lupSupplier
        '
        Me.lupSupplier.AmountSplit = Nothing
        Me.lupSupplier.ForceSplit = False
        Me.lupSupplier.IsLocked = False
        Me.lupSupplier.IsSplit = False
        Me.lupSupplier.Location = New System.Drawing.Point(130, 75)
        Me.lupSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupSupplier.Name = "lupSupplier"
        Me.lupSupplier.NominalCodeSplit = Nothing
        Me.lupSupplier.ShowSplit = False
        Me.lupSupplier.Size = New System.Drawing.Size(300, 25)
        Me.lupSupplier.SplitChecksumAmount = 0.0R
        Me.lupSupplier.TabIndex = 5
        Me.lupSupplier.TextField = "[PLEASE SELECT]"
        '
        'lblAnalysis
        '
        Me.lblAnalysis.AutoSize = True
        Me.lblAnalysis.Location = New System.Drawing.Point(12, 109)
        Me.lblAnalysis.Name = "lblAnalysis"
        Me.lblAnalysis.Size = New System.Drawing.Size(110, 13)
        Me.lblAnalysis.TabIndex = 6
        Me.lblAnalysis.Text = "Analysis"
        '
        'lupAnalysis
        '
        Me.lupAnalysis.AmountSplit = Nothing
        Me.lupAnalysis.ForceSplit = False
        Me.lupAnalysis.IsLocked = False
        Me.lupAnalysis.IsSplit = False
        Me.lupAnalysis.Location = New System.Drawing.Point(130, 105)
        Me.lupAnalysis.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupAnalysis.Name = "lupAnalysis"
        Me.lupAnalysis.NominalCodeSplit = Nothing
        Me.lupAnalysis.ShowSplit = True
        Me.lupAnalysis.Size = New System.Drawing.Size(300, 25)
        Me.lupAnalysis.SplitChecksumAmount = 0.0R
        Me.lupAnalysis.TabIndex = 7
        Me.lupAnalysis.TextField = "[PLEASE SELECT]"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "Net Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 135)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(120, 20)
        Me.curAmount.TabIndex = 9
        Me.curAmount.Value = 0.0R
        '
        'lblVatCode
        '
        Me.lblVatCode.AutoSize = True
        Me.lblVatCode.Location = New System.Drawing.Point(12, 169)
        Me.lblVatCode.Name = "lblVatCode"
        Me.lblVatCode.Size = New System.Drawing.Size(110, 13)
        Me.lblVatCode.TabIndex = 10
        Me.lblVatCode.Text = "VAT Code"
        '
        'lupVatCode
        '
        Me.lupVatCode.AmountSplit = Nothing
        Me.lupVatCode.ForceSplit = False
        Me.lupVatCode.IsLocked = False
        Me.lupVatCode.IsSplit = False
        Me.lupVatCode.Location = New System.Drawing.Point(130, 165)
        Me.lupVatCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
        Me.lupVatCode.Name = "lupVatCode"
        Me.lupVatCode.NominalCodeSplit = Nothing
        Me.lupVatCode.ShowSplit = True
        Me.lupVatCode.Size = New System.Drawing.Size(300, 25)
        Me.lupVatCode.SplitChecksumAmount = 0.0R
        Me.lupVatCode.TabIndex = 11
        Me.lupVatCode.TextField = "[PLEASE SELECT]"
        '
        'lblVat
        '
        Me.lblVat.AutoSize = True
        Me.lblVat.Location = New System.Drawing.Point(12, 199)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(110, 13)
        Me.lblVat.TabIndex = 12
        Me.lblVat.Text = "VAT Amount"
        '
        'curVat
        '
        Me.curVat.bNudgeFix = False
        Me.curVat.IsReadOnly = False
        Me.curVat.Location = New System.Drawing.Point(130, 195)
        Me.curVat.Name = "curVat"
        Me.curVat.Size = New System.Drawing.Size(120, 20)
        Me.curVat.TabIndex = 13
        Me.curVat.Value = 0.0R
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(12, 229)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(110, 13)
        Me.lblTotal.TabIndex = 14
        Me.lblTotal.Text = "Total"
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.IsReadOnly = True
        Me.curTotal.Location = New System.Drawing.Point(130, 225)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.Size = New System.Drawing.Size(120, 20)
        Me.curTotal.TabIndex = 15
        Me.curTotal.Value = 0.0R
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 259)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(110, 13)
        Me.lblDetail.TabIndex = 16
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 50
        Me.txtDetail1.Location = New System.Drawing.Point(130, 255)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail1.TabIndex = 17
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 50
        Me.txtDetail2.Location = New System.Drawing.Point(130, 280)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail2.TabIndex = 18
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 50
        Me.txtDetail3.Location = New System.Drawing.Point(130, 305)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail3.TabIndex = 19
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 50
        Me.txtDetail4.Location = New System.Drawing.Point(130, 330)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail4.TabIndex = 20
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 50
        Me.txtDetail5.Location = New System.Drawing.Point(130, 355)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail5.TabIndex = 21
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 385)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(250, 17)
        Me.chkIncludeInReturn.TabIndex = 22
        Me.chkIncludeInReturn.Text = "Include in third party return"
        Me.chkIncludeInReturn.UseVisualStyleBackColor = True
        '
        'chkPaid
        '
        Me.chkPaid.Location = New System.Drawing.Point(130, 410)
        Me.chkPaid.Name = "chkPaid"
        Me.chkPaid.Size = New System.Drawing.Size(250, 17)
        Me.chkPaid.TabIndex = 23
        Me.chkPaid.Text = "Paid now"
        Me.chkPaid.UseVisualStyleBackColor = True
        '
        'lblBank
        '
        Me.lblBank.AutoSize = True
        Me.lblBank.Location = New System.Drawing.Point(12, 439)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(110, 13)
        Me.lblBank.TabIndex = 24
        Me.lblBank.Text = "Bank"
        '
        'lupBank
        '
        Me.lupBank.AmountSplit = Nothing
        Me.lupBank.ForceSplit = False
        Me.lupBank.IsLocked = False
        Me.lupBank.IsSplit = False
        Me.lupBank.Location = New System.Drawing.Point(130, 435)
        Me.lupBank.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBank.Name = "lupBank"
        Me.lupBank.NominalCodeSplit = Nothing
        Me.lupBank.ShowSplit = False
        Me.lupBank.Size = New System.Drawing.Size(300, 25)
        Me.lupBank.SplitChecksumAmount = 0.0R
        Me.lupBank.TabIndex = 25
        Me.lupBank.TextField = "[PLEASE SELECT]"
        '
        'lblChequeNo
        '
        Me.lblChequeNo.AutoSize = True
        Me.lblChequeNo.Location = New System.Drawing.Point(12, 469)
        Me.lblChequeNo.Name = "lblChequeNo"
        Me.lblChequeNo.Size = New System.Drawing.Size(110, 13)
        Me.lblChequeNo.TabIndex = 26
        Me.lblChequeNo.Text = "Cheque No"
        '
        'txtChequeNo
        '
        Me.txtChequeNo.MaxLength = 10
        Me.txtChequeNo.Location = New System.Drawing.Point(130, 465)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(120, 20)
        Me.txtChequeNo.TabIndex = 27
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(340, 500)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 28
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(430, 500)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmPurchaseInvoiceAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(520, 535)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtChequeNo)
        Me.Controls.Add(Me.lblChequeNo)
        Me.Controls.Add(Me.lupBank)
        Me.Controls.Add(Me.lblBank)
        Me.Controls.Add(Me.chkPaid)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.curTotal)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.curVat)
        Me.Controls.Add(Me.lblVat)
        Me.Controls.Add(Me.lupVatCode)
        Me.Controls.Add(Me.lblVatCode)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lupAnalysis)
        Me.Controls.Add(Me.lblAnalysis)
        Me.Controls.Add(Me.lupSupplier)
        Me.Controls.Add(Me.lblSupplier)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPurchaseInvoiceAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Invoice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents lupSupplier As RalriTec.ctlLookup
    Friend WithEvents lblAnalysis As System.Windows.Forms.Label
    Friend WithEvents lupAnalysis As RalriTec.ctlLookup
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblVatCode As System.Windows.Forms.Label
    Friend WithEvents lupVatCode As RalriTec.ctlLookup
    Friend WithEvents lblVat As System.Windows.Forms.Label
    Friend WithEvents curVat As RalriTec.ctlCurrencyBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents chkPaid As System.Windows.Forms.CheckBox
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents lupBank As RalriTec.ctlLookup
    Friend WithEvents lblChequeNo As System.Windows.Forms.Label
    Friend WithEvents txtChequeNo As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
