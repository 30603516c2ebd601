<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransferCurrToDepAdd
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
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblFromCorD = New System.Windows.Forms.Label()
        Me.cboFromCorD = New System.Windows.Forms.ComboBox()
        Me.lblToCorD = New System.Windows.Forms.Label()
        Me.cboToCorD = New System.Windows.Forms.ComboBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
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
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 49)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblClientMatter.TabIndex = 2
        Me.lblClientMatter.Text = "Client/Matter"
        '
        'ctlClientMatter
        '
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 45)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 3
        Me.ctlClientMatter.HideSplitLookup = True
        '
        'lblFromCorD
        '
        Me.lblFromCorD.AutoSize = True
        Me.lblFromCorD.Location = New System.Drawing.Point(12, 79)
        Me.lblFromCorD.Name = "lblFromCorD"
        Me.lblFromCorD.Size = New System.Drawing.Size(100, 13)
        Me.lblFromCorD.TabIndex = 4
        Me.lblFromCorD.Text = "From"
        '
        'cboFromCorD
        '
        Me.cboFromCorD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFromCorD.FormattingEnabled = True
        Me.cboFromCorD.Location = New System.Drawing.Point(130, 75)
        Me.cboFromCorD.Name = "cboFromCorD"
        Me.cboFromCorD.Size = New System.Drawing.Size(120, 21)
        Me.cboFromCorD.TabIndex = 5
        '
        'lblToCorD
        '
        Me.lblToCorD.AutoSize = True
        Me.lblToCorD.Location = New System.Drawing.Point(12, 109)
        Me.lblToCorD.Name = "lblToCorD"
        Me.lblToCorD.Size = New System.Drawing.Size(100, 13)
        Me.lblToCorD.TabIndex = 6
        Me.lblToCorD.Text = "To"
        '
        'cboToCorD
        '
        Me.cboToCorD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToCorD.FormattingEnabled = True
        Me.cboToCorD.Location = New System.Drawing.Point(130, 105)
        Me.cboToCorD.Name = "cboToCorD"
        Me.cboToCorD.Size = New System.Drawing.Size(120, 21)
        Me.cboToCorD.TabIndex = 7
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 8
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 135)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.ShowForeignCurr = True
        Me.curAmount.Size = New System.Drawing.Size(231, 20)
        Me.curAmount.TabIndex = 9
        Me.curAmount.Value = 0.0R
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 169)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 10
        Me.lblRefNo.Text = "Ref No"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(130, 165)
        Me.txtRefNo.MaxLength = 25
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 11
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
        Me.btnOK.Location = New System.Drawing.Point(420, 230)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(501, 230)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmClientTransferCurrToDepAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 265)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.cboToCorD)
        Me.Controls.Add(Me.lblToCorD)
        Me.Controls.Add(Me.cboFromCorD)
        Me.Controls.Add(Me.lblFromCorD)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientTransferCurrToDepAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transfer - Current to Deposit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblFromCorD As System.Windows.Forms.Label
    Friend WithEvents cboFromCorD As System.Windows.Forms.ComboBox
    Friend WithEvents lblToCorD As System.Windows.Forms.Label
    Friend WithEvents cboToCorD As System.Windows.Forms.ComboBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
