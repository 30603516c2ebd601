<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinkedDisbursementAdd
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
        Me.lblSupplier = New System.Windows.Forms.Label()
        Me.lupSupplier = New RalriTec.ctlLookup()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblVatCode = New System.Windows.Forms.Label()
        Me.lupVatCode = New RalriTec.ctlLookup()
        Me.lblDiscount = New System.Windows.Forms.Label()
        Me.curDiscount = New RalriTec.ctlCurrencyBox()
        Me.lblDisbType = New System.Windows.Forms.Label()
        Me.lupDisbType = New RalriTec.ctlLookup()
        Me.lblAnalysisCode = New System.Windows.Forms.Label()
        Me.lupAnalysisCode = New RalriTec.ctlLookup()
        Me.lblOutlayAnal = New System.Windows.Forms.Label()
        Me.lupOutlayAnal = New RalriTec.ctlLookup()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
        Me.chkInvPaid = New System.Windows.Forms.CheckBox()
        Me.lblBankCode = New System.Windows.Forms.Label()
        Me.lupBankCode = New RalriTec.ctlLookup()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.txtDetail3 = New System.Windows.Forms.TextBox()
        Me.txtDetail4 = New System.Windows.Forms.TextBox()
        Me.txtDetail5 = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 19)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(100, 13)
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
        'lblSupplier
        '
        Me.lblSupplier.AutoSize = True
        Me.lblSupplier.Location = New System.Drawing.Point(12, 49)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(100, 13)
        Me.lblSupplier.TabIndex = 2
        Me.lblSupplier.Text = "Supplier"
        '
        'lupSupplier
        '
        Me.lupSupplier.AmountSplit = Nothing
        Me.lupSupplier.ForceSplit = False
        Me.lupSupplier.IsLocked = False
        Me.lupSupplier.IsSplit = False
        Me.lupSupplier.Location = New System.Drawing.Point(130, 45)
        Me.lupSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupSupplier.Name = "lupSupplier"
        Me.lupSupplier.NominalCodeSplit = Nothing
        Me.lupSupplier.ShowSplit = False
        Me.lupSupplier.Size = New System.Drawing.Size(194, 25)
        Me.lupSupplier.SplitChecksumAmount = 0.0R
        Me.lupSupplier.TabIndex = 3
        Me.lupSupplier.TextField = "[PLEASE SELECT]"
        Me.lupSupplier.Value = ""
        Me.lupSupplier.VatCodeSplit = Nothing
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 79)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 4
        Me.lblRefNo.Text = "Invoice No"
        '
        'txtRefNo
        '
        Me.txtRefNo.MaxLength = 20
        Me.txtRefNo.Location = New System.Drawing.Point(130, 75)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 5
        '
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 109)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblClientMatter.TabIndex = 6
        Me.lblClientMatter.Text = "Client/Matter"
        '
        'ctlClientMatter
        '
        Me.ctlClientMatter.EnableSplit = True
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 105)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 7
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "Net Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 135)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(110, 20)
        Me.curAmount.TabIndex = 9
        Me.curAmount.Value = 0.0R
        '
        'lblVatCode
        '
        Me.lblVatCode.AutoSize = True
        Me.lblVatCode.Location = New System.Drawing.Point(12, 169)
        Me.lblVatCode.Name = "lblVatCode"
        Me.lblVatCode.Size = New System.Drawing.Size(100, 13)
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
        Me.lupVatCode.ShowSplit = False
        Me.lupVatCode.Size = New System.Drawing.Size(194, 25)
        Me.lupVatCode.SplitChecksumAmount = 0.0R
        Me.lupVatCode.TabIndex = 11
        Me.lupVatCode.TextField = "[PLEASE SELECT]"
        Me.lupVatCode.Value = ""
        Me.lupVatCode.VatCodeSplit = Nothing
        '
        'lblDiscount
        '
        Me.lblDiscount.AutoSize = True
        Me.lblDiscount.Location = New System.Drawing.Point(12, 199)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(100, 13)
        Me.lblDiscount.TabIndex = 12
        Me.lblDiscount.Text = "Discount"
        '
        'curDiscount
        '
        Me.curDiscount.bNudgeFix = False
        Me.curDiscount.IsReadOnly = False
        Me.curDiscount.Location = New System.Drawing.Point(130, 195)
        Me.curDiscount.Name = "curDiscount"
        Me.curDiscount.Size = New System.Drawing.Size(110, 20)
        Me.curDiscount.TabIndex = 13
        Me.curDiscount.Value = 0.0R
        '
        'lblDisbType
        '
        Me.lblDisbType.AutoSize = True
        Me.lblDisbType.Location = New System.Drawing.Point(12, 229)
        Me.lblDisbType.Name = "lblDisbType"
        Me.lblDisbType.Size = New System.Drawing.Size(100, 13)
        Me.lblDisbType.TabIndex = 14
        Me.lblDisbType.Text = "Type"
        '
        'lupDisbType
        '
        Me.lupDisbType.AmountSplit = Nothing
        Me.lupDisbType.ForceSplit = False
        Me.lupDisbType.IsLocked = False
        Me.lupDisbType.IsSplit = False
        Me.lupDisbType.Location = New System.Drawing.Point(130, 225)
        Me.lupDisbType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_DISBTYPE
        Me.lupDisbType.Name = "lupDisbType"
        Me.lupDisbType.NominalCodeSplit = Nothing
        Me.lupDisbType.ShowSplit = False
        Me.lupDisbType.Size = New System.Drawing.Size(194, 25)
        Me.lupDisbType.SplitChecksumAmount = 0.0R
        Me.lupDisbType.TabIndex = 15
        Me.lupDisbType.TextField = "[PLEASE SELECT]"
        Me.lupDisbType.Value = ""
        Me.lupDisbType.VatCodeSplit = Nothing
        '
        'lblAnalysisCode
        '
        Me.lblAnalysisCode.AutoSize = True
        Me.lblAnalysisCode.Location = New System.Drawing.Point(12, 259)
        Me.lblAnalysisCode.Name = "lblAnalysisCode"
        Me.lblAnalysisCode.Size = New System.Drawing.Size(100, 13)
        Me.lblAnalysisCode.TabIndex = 16
        Me.lblAnalysisCode.Text = "Analysis Code"
        '
        'lupAnalysisCode
        '
        Me.lupAnalysisCode.AmountSplit = Nothing
        Me.lupAnalysisCode.ForceSplit = False
        Me.lupAnalysisCode.IsLocked = False
        Me.lupAnalysisCode.IsSplit = False
        Me.lupAnalysisCode.Location = New System.Drawing.Point(130, 255)
        Me.lupAnalysisCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupAnalysisCode.Name = "lupAnalysisCode"
        Me.lupAnalysisCode.NominalCodeSplit = Nothing
        Me.lupAnalysisCode.ShowSplit = False
        Me.lupAnalysisCode.Size = New System.Drawing.Size(194, 25)
        Me.lupAnalysisCode.SplitChecksumAmount = 0.0R
        Me.lupAnalysisCode.TabIndex = 17
        Me.lupAnalysisCode.TextField = "[PLEASE SELECT]"
        Me.lupAnalysisCode.Value = ""
        Me.lupAnalysisCode.VatCodeSplit = Nothing
        '
        'lblOutlayAnal
        '
        Me.lblOutlayAnal.AutoSize = True
        Me.lblOutlayAnal.Location = New System.Drawing.Point(12, 289)
        Me.lblOutlayAnal.Name = "lblOutlayAnal"
        Me.lblOutlayAnal.Size = New System.Drawing.Size(100, 13)
        Me.lblOutlayAnal.TabIndex = 18
        Me.lblOutlayAnal.Text = "Outlay Analysis"
        '
        'lupOutlayAnal
        '
        Me.lupOutlayAnal.AmountSplit = Nothing
        Me.lupOutlayAnal.ForceSplit = False
        Me.lupOutlayAnal.IsLocked = False
        Me.lupOutlayAnal.IsSplit = False
        Me.lupOutlayAnal.Location = New System.Drawing.Point(130, 285)
        Me.lupOutlayAnal.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_OUTLAYANAL
        Me.lupOutlayAnal.Name = "lupOutlayAnal"
        Me.lupOutlayAnal.NominalCodeSplit = Nothing
        Me.lupOutlayAnal.ShowSplit = False
        Me.lupOutlayAnal.Size = New System.Drawing.Size(194, 25)
        Me.lupOutlayAnal.SplitChecksumAmount = 0.0R
        Me.lupOutlayAnal.TabIndex = 19
        Me.lupOutlayAnal.TextField = "[PLEASE SELECT]"
        Me.lupOutlayAnal.Value = ""
        Me.lupOutlayAnal.VatCodeSplit = Nothing
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 315)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(300, 20)
        Me.chkIncludeInReturn.TabIndex = 20
        Me.chkIncludeInReturn.Text = "Include in third party return"
        '
        'chkInvPaid
        '
        Me.chkInvPaid.Location = New System.Drawing.Point(130, 345)
        Me.chkInvPaid.Name = "chkInvPaid"
        Me.chkInvPaid.Size = New System.Drawing.Size(300, 20)
        Me.chkInvPaid.TabIndex = 21
        Me.chkInvPaid.Text = "Invoice paid now"
        '
        'lblBankCode
        '
        Me.lblBankCode.AutoSize = True
        Me.lblBankCode.Location = New System.Drawing.Point(12, 379)
        Me.lblBankCode.Name = "lblBankCode"
        Me.lblBankCode.Size = New System.Drawing.Size(100, 13)
        Me.lblBankCode.TabIndex = 22
        Me.lblBankCode.Text = "Bank"
        '
        'lupBankCode
        '
        Me.lupBankCode.AmountSplit = Nothing
        Me.lupBankCode.ForceSplit = False
        Me.lupBankCode.IsLocked = False
        Me.lupBankCode.IsSplit = False
        Me.lupBankCode.Location = New System.Drawing.Point(130, 375)
        Me.lupBankCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBankCode.Name = "lupBankCode"
        Me.lupBankCode.NominalCodeSplit = Nothing
        Me.lupBankCode.ShowSplit = False
        Me.lupBankCode.Size = New System.Drawing.Size(194, 25)
        Me.lupBankCode.SplitChecksumAmount = 0.0R
        Me.lupBankCode.TabIndex = 23
        Me.lupBankCode.TextField = "[PLEASE SELECT]"
        Me.lupBankCode.Value = ""
        Me.lupBankCode.VatCodeSplit = Nothing
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 409)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail.TabIndex = 24
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 40
        Me.txtDetail1.Location = New System.Drawing.Point(130, 405)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail1.TabIndex = 25
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 40
        Me.txtDetail2.Location = New System.Drawing.Point(130, 429)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail2.TabIndex = 26
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 40
        Me.txtDetail3.Location = New System.Drawing.Point(130, 453)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail3.TabIndex = 27
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 40
        Me.txtDetail4.Location = New System.Drawing.Point(130, 477)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail4.TabIndex = 28
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 40
        Me.txtDetail5.Location = New System.Drawing.Point(130, 501)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(400, 20)
        Me.txtDetail5.TabIndex = 29
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(250, 535)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 30
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(340, 535)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmLinkedDisbursementAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 575)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lupBankCode)
        Me.Controls.Add(Me.lblBankCode)
        Me.Controls.Add(Me.chkInvPaid)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.lupOutlayAnal)
        Me.Controls.Add(Me.lblOutlayAnal)
        Me.Controls.Add(Me.lupAnalysisCode)
        Me.Controls.Add(Me.lblAnalysisCode)
        Me.Controls.Add(Me.lupDisbType)
        Me.Controls.Add(Me.lblDisbType)
        Me.Controls.Add(Me.curDiscount)
        Me.Controls.Add(Me.lblDiscount)
        Me.Controls.Add(Me.lupVatCode)
        Me.Controls.Add(Me.lblVatCode)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.lupSupplier)
        Me.Controls.Add(Me.lblSupplier)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.KeyPreview = True
        Me.Name = "frmLinkedDisbursementAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Linked Disbursement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents lupSupplier As RalriTec.ctlLookup
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblVatCode As System.Windows.Forms.Label
    Friend WithEvents lupVatCode As RalriTec.ctlLookup
    Friend WithEvents lblDiscount As System.Windows.Forms.Label
    Friend WithEvents curDiscount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDisbType As System.Windows.Forms.Label
    Friend WithEvents lupDisbType As RalriTec.ctlLookup
    Friend WithEvents lblAnalysisCode As System.Windows.Forms.Label
    Friend WithEvents lupAnalysisCode As RalriTec.ctlLookup
    Friend WithEvents lblOutlayAnal As System.Windows.Forms.Label
    Friend WithEvents lupOutlayAnal As RalriTec.ctlLookup
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvPaid As System.Windows.Forms.CheckBox
    Friend WithEvents lblBankCode As System.Windows.Forms.Label
    Friend WithEvents lupBankCode As RalriTec.ctlLookup
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
