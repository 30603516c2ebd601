<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransferBankToBankAdd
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
        Me.lblFromBank = New System.Windows.Forms.Label()
        Me.lupFromBank = New RalriTec.ctlLookup()
        Me.lblToBank = New System.Windows.Forms.Label()
        Me.lupToBank = New RalriTec.ctlLookup()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail = New System.Windows.Forms.TextBox()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lupStaff = New RalriTec.ctlLookup()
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
        'lblFromBank
        '
        Me.lblFromBank.AutoSize = True
        Me.lblFromBank.Location = New System.Drawing.Point(12, 49)
        Me.lblFromBank.Name = "lblFromBank"
        Me.lblFromBank.Size = New System.Drawing.Size(100, 13)
        Me.lblFromBank.TabIndex = 2
        Me.lblFromBank.Text = "From Bank"
        '
        'lupFromBank
        '
        Me.lupFromBank.AmountSplit = Nothing
        Me.lupFromBank.ForceSplit = False
        Me.lupFromBank.IsLocked = False
        Me.lupFromBank.IsSplit = False
        Me.lupFromBank.Location = New System.Drawing.Point(130, 45)
        Me.lupFromBank.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupFromBank.Name = "lupFromBank"
        Me.lupFromBank.NominalCodeSplit = Nothing
        Me.lupFromBank.ShowSplit = False
        Me.lupFromBank.Size = New System.Drawing.Size(174, 24)
        Me.lupFromBank.SplitChecksumAmount = 0.0R
        Me.lupFromBank.TabIndex = 3
        Me.lupFromBank.TextField = "[PLEASE SELECT]"
        Me.lupFromBank.Value = ""
        Me.lupFromBank.VatCodeSplit = Nothing
        '
        'lblToBank
        '
        Me.lblToBank.AutoSize = True
        Me.lblToBank.Location = New System.Drawing.Point(12, 79)
        Me.lblToBank.Name = "lblToBank"
        Me.lblToBank.Size = New System.Drawing.Size(100, 13)
        Me.lblToBank.TabIndex = 4
        Me.lblToBank.Text = "To Bank"
        '
        'lupToBank
        '
        Me.lupToBank.AmountSplit = Nothing
        Me.lupToBank.ForceSplit = False
        Me.lupToBank.IsLocked = False
        Me.lupToBank.IsSplit = False
        Me.lupToBank.Location = New System.Drawing.Point(130, 75)
        Me.lupToBank.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupToBank.Name = "lupToBank"
        Me.lupToBank.NominalCodeSplit = Nothing
        Me.lupToBank.ShowSplit = False
        Me.lupToBank.Size = New System.Drawing.Size(174, 24)
        Me.lupToBank.SplitChecksumAmount = 0.0R
        Me.lupToBank.TabIndex = 5
        Me.lupToBank.TextField = "[PLEASE SELECT]"
        Me.lupToBank.Value = ""
        Me.lupToBank.VatCodeSplit = Nothing
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 109)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 6
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 105)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.ShowForeignCurr = True
        Me.curAmount.Size = New System.Drawing.Size(231, 20)
        Me.curAmount.TabIndex = 7
        Me.curAmount.Value = 0.0R
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 139)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 8
        Me.lblRefNo.Text = "Ref No"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(130, 135)
        Me.txtRefNo.MaxLength = 25
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 9
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 169)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail.TabIndex = 10
        Me.lblDetail.Text = "Detail"
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(130, 165)
        Me.txtDetail.MaxLength = 50
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail.TabIndex = 11
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.Location = New System.Drawing.Point(12, 199)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(100, 13)
        Me.lblStaff.TabIndex = 12
        Me.lblStaff.Text = "Fee Earner"
        '
        'lupStaff
        '
        Me.lupStaff.AmountSplit = Nothing
        Me.lupStaff.ForceSplit = False
        Me.lupStaff.IsLocked = False
        Me.lupStaff.IsSplit = False
        Me.lupStaff.Location = New System.Drawing.Point(130, 195)
        Me.lupStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupStaff.Name = "lupStaff"
        Me.lupStaff.NominalCodeSplit = Nothing
        Me.lupStaff.ShowSplit = False
        Me.lupStaff.Size = New System.Drawing.Size(174, 24)
        Me.lupStaff.SplitChecksumAmount = 0.0R
        Me.lupStaff.TabIndex = 13
        Me.lupStaff.TextField = "[PLEASE SELECT]"
        Me.lupStaff.Value = ""
        Me.lupStaff.VatCodeSplit = Nothing
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(300, 230)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(381, 230)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmClientTransferBankToBankAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(470, 265)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.txtDetail)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lupToBank)
        Me.Controls.Add(Me.lblToBank)
        Me.Controls.Add(Me.lupFromBank)
        Me.Controls.Add(Me.lblFromBank)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientTransferBankToBankAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transfer - Client Bank to Client Bank"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFromBank As System.Windows.Forms.Label
    Friend WithEvents lupFromBank As RalriTec.ctlLookup
    Friend WithEvents lblToBank As System.Windows.Forms.Label
    Friend WithEvents lupToBank As RalriTec.ctlLookup
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail As System.Windows.Forms.TextBox
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
