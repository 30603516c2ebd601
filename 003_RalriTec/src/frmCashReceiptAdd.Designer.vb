<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceiptAdd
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
        Me.lblBankCode = New System.Windows.Forms.Label()
        Me.lupBankCode = New RalriTec.ctlLookup()
        Me.lblTrans = New System.Windows.Forms.Label()
        Me.dteTrans = New System.Windows.Forms.DateTimePicker()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblPayee = New System.Windows.Forms.Label()
        Me.txtPayee = New System.Windows.Forms.TextBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail = New System.Windows.Forms.TextBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblNominalCode = New System.Windows.Forms.Label()
        Me.lupNominalCode = New RalriTec.ctlLookup()
        Me.lblThirdParty = New System.Windows.Forms.Label()
        Me.lupThirdParty = New RalriTec.ctlLookup()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblBankCode
        '
        Me.lblBankCode.AutoSize = True
        Me.lblBankCode.Location = New System.Drawing.Point(12, 19)
        Me.lblBankCode.Name = "lblBankCode"
        Me.lblBankCode.Size = New System.Drawing.Size(100, 13)
        Me.lblBankCode.TabIndex = 0
        Me.lblBankCode.Text = "Bank"
        '
        'lupBankCode
        '
        Me.lupBankCode.AmountSplit = Nothing
        Me.lupBankCode.ForceSplit = False
        Me.lupBankCode.IsLocked = False
        Me.lupBankCode.IsSplit = False
        Me.lupBankCode.Location = New System.Drawing.Point(130, 15)
        Me.lupBankCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBankCode.Name = "lupBankCode"
        Me.lupBankCode.NominalCodeSplit = Nothing
        Me.lupBankCode.ShowSplit = False
        Me.lupBankCode.Size = New System.Drawing.Size(174, 24)
        Me.lupBankCode.SplitChecksumAmount = 0.0R
        Me.lupBankCode.TabIndex = 1
        Me.lupBankCode.TextField = "[PLEASE SELECT]"
        Me.lupBankCode.Value = ""
        Me.lupBankCode.VatCodeSplit = Nothing
        '
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 49)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(100, 13)
        Me.lblTrans.TabIndex = 2
        Me.lblTrans.Text = "Date"
        '
        'dteTrans
        '
        Me.dteTrans.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteTrans.Location = New System.Drawing.Point(130, 45)
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Size = New System.Drawing.Size(110, 20)
        Me.dteTrans.TabIndex = 3
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 79)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 4
        Me.lblRefNo.Text = "Ref No"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(130, 75)
        Me.txtRefNo.MaxLength = 20
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 5
        '
        'lblPayee
        '
        Me.lblPayee.AutoSize = True
        Me.lblPayee.Location = New System.Drawing.Point(12, 109)
        Me.lblPayee.Name = "lblPayee"
        Me.lblPayee.Size = New System.Drawing.Size(100, 13)
        Me.lblPayee.TabIndex = 6
        Me.lblPayee.Text = "Received From"
        '
        'txtPayee
        '
        Me.txtPayee.Location = New System.Drawing.Point(130, 105)
        Me.txtPayee.MaxLength = 50
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Size = New System.Drawing.Size(300, 20)
        Me.txtPayee.TabIndex = 7
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 139)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail.TabIndex = 8
        Me.lblDetail.Text = "Detail"
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(130, 135)
        Me.txtDetail.MaxLength = 50
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail.TabIndex = 9
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 169)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 10
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 165)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.ShowForeignCurr = True
        Me.curAmount.Size = New System.Drawing.Size(231, 20)
        Me.curAmount.TabIndex = 11
        Me.curAmount.Value = 0.0R
        '
        'lblNominalCode
        '
        Me.lblNominalCode.AutoSize = True
        Me.lblNominalCode.Location = New System.Drawing.Point(12, 199)
        Me.lblNominalCode.Name = "lblNominalCode"
        Me.lblNominalCode.Size = New System.Drawing.Size(100, 13)
        Me.lblNominalCode.TabIndex = 12
        Me.lblNominalCode.Text = "Analysis"
        '
        'lupNominalCode
        '
        Me.lupNominalCode.AmountSplit = Nothing
        Me.lupNominalCode.ForceSplit = False
        Me.lupNominalCode.IsLocked = False
        Me.lupNominalCode.IsSplit = False
        Me.lupNominalCode.Location = New System.Drawing.Point(130, 195)
        Me.lupNominalCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupNominalCode.Name = "lupNominalCode"
        Me.lupNominalCode.NominalCodeSplit = Nothing
        Me.lupNominalCode.ShowSplit = True
        Me.lupNominalCode.Size = New System.Drawing.Size(174, 24)
        Me.lupNominalCode.SplitChecksumAmount = 0.0R
        Me.lupNominalCode.TabIndex = 13
        Me.lupNominalCode.TextField = "[PLEASE SELECT]"
        Me.lupNominalCode.Value = ""
        Me.lupNominalCode.VatCodeSplit = Nothing
        '
        'lblThirdParty
        '
        Me.lblThirdParty.AutoSize = True
        Me.lblThirdParty.Location = New System.Drawing.Point(12, 229)
        Me.lblThirdParty.Name = "lblThirdParty"
        Me.lblThirdParty.Size = New System.Drawing.Size(100, 13)
        Me.lblThirdParty.TabIndex = 14
        Me.lblThirdParty.Text = "3rd Party"
        '
        'lupThirdParty
        '
        Me.lupThirdParty.AmountSplit = Nothing
        Me.lupThirdParty.ForceSplit = False
        Me.lupThirdParty.IsLocked = False
        Me.lupThirdParty.IsSplit = False
        Me.lupThirdParty.Location = New System.Drawing.Point(130, 225)
        Me.lupThirdParty.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
        Me.lupThirdParty.Name = "lupThirdParty"
        Me.lupThirdParty.NominalCodeSplit = Nothing
        Me.lupThirdParty.ShowSplit = False
        Me.lupThirdParty.Size = New System.Drawing.Size(174, 24)
        Me.lupThirdParty.SplitChecksumAmount = 0.0R
        Me.lupThirdParty.TabIndex = 15
        Me.lupThirdParty.TextField = "[PLEASE SELECT]"
        Me.lupThirdParty.Value = ""
        Me.lupThirdParty.VatCodeSplit = Nothing
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 255)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(150, 17)
        Me.chkIncludeInReturn.TabIndex = 16
        Me.chkIncludeInReturn.Text = "Include in return"
        Me.chkIncludeInReturn.UseVisualStyleBackColor = True
        Me.chkIncludeInReturn.AutoSize = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(300, 290)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(381, 290)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCashReceiptAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(470, 325)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.lupThirdParty)
        Me.Controls.Add(Me.lblThirdParty)
        Me.Controls.Add(Me.lupNominalCode)
        Me.Controls.Add(Me.lblNominalCode)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.txtDetail)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.txtPayee)
        Me.Controls.Add(Me.lblPayee)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.Controls.Add(Me.lupBankCode)
        Me.Controls.Add(Me.lblBankCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCashReceiptAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Receipt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBankCode As System.Windows.Forms.Label
    Friend WithEvents lupBankCode As RalriTec.ctlLookup
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblPayee As System.Windows.Forms.Label
    Friend WithEvents txtPayee As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblNominalCode As System.Windows.Forms.Label
    Friend WithEvents lupNominalCode As RalriTec.ctlLookup
    Friend WithEvents lblThirdParty As System.Windows.Forms.Label
    Friend WithEvents lupThirdParty As RalriTec.ctlLookup
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
