<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringBankPaymentAdd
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
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblBankCode = New System.Windows.Forms.Label()
        Me.lupBankCode = New RalriTec.ctlLookup()
        Me.lblNominalCode = New System.Windows.Forms.Label()
        Me.lupNominalCode = New RalriTec.ctlLookup()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblPayee = New System.Windows.Forms.Label()
        Me.txtPayee = New System.Windows.Forms.TextBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail = New System.Windows.Forms.TextBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblThirdParty = New System.Windows.Forms.Label()
        Me.lupThirdParty = New RalriTec.ctlLookup()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.dteStart = New System.Windows.Forms.DateTimePicker()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.nudInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblIterations = New System.Windows.Forms.Label()
        Me.nudIterations = New System.Windows.Forms.NumericUpDown()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIterations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(12, 19)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(100, 13)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 15)
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(300, 20)
        Me.txtDescription.TabIndex = 1
        '
        'lblBankCode
        '
        Me.lblBankCode.AutoSize = True
        Me.lblBankCode.Location = New System.Drawing.Point(12, 49)
        Me.lblBankCode.Name = "lblBankCode"
        Me.lblBankCode.Size = New System.Drawing.Size(100, 13)
        Me.lblBankCode.TabIndex = 2
        Me.lblBankCode.Text = "Bank"
        '
        'lupBankCode
        '
        Me.lupBankCode.AmountSplit = Nothing
        Me.lupBankCode.ForceSplit = False
        Me.lupBankCode.IsLocked = False
        Me.lupBankCode.IsSplit = False
        Me.lupBankCode.Location = New System.Drawing.Point(130, 45)
        Me.lupBankCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupBankCode.Name = "lupBankCode"
        Me.lupBankCode.NominalCodeSplit = Nothing
        Me.lupBankCode.ShowSplit = False
        Me.lupBankCode.Size = New System.Drawing.Size(174, 24)
        Me.lupBankCode.SplitChecksumAmount = 0.0R
        Me.lupBankCode.TabIndex = 3
        Me.lupBankCode.TextField = "[PLEASE SELECT]"
        Me.lupBankCode.Value = ""
        Me.lupBankCode.VatCodeSplit = Nothing
        '
        'lblNominalCode
        '
        Me.lblNominalCode.AutoSize = True
        Me.lblNominalCode.Location = New System.Drawing.Point(12, 79)
        Me.lblNominalCode.Name = "lblNominalCode"
        Me.lblNominalCode.Size = New System.Drawing.Size(100, 13)
        Me.lblNominalCode.TabIndex = 4
        Me.lblNominalCode.Text = "Analysis"
        '
        'lupNominalCode
        '
        Me.lupNominalCode.AmountSplit = Nothing
        Me.lupNominalCode.ForceSplit = False
        Me.lupNominalCode.IsLocked = False
        Me.lupNominalCode.IsSplit = False
        Me.lupNominalCode.Location = New System.Drawing.Point(130, 75)
        Me.lupNominalCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupNominalCode.Name = "lupNominalCode"
        Me.lupNominalCode.NominalCodeSplit = Nothing
        Me.lupNominalCode.ShowSplit = False
        Me.lupNominalCode.Size = New System.Drawing.Size(174, 24)
        Me.lupNominalCode.SplitChecksumAmount = 0.0R
        Me.lupNominalCode.TabIndex = 5
        Me.lupNominalCode.TextField = "[PLEASE SELECT]"
        Me.lupNominalCode.Value = ""
        Me.lupNominalCode.VatCodeSplit = Nothing
        '
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 109)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(100, 13)
        Me.lblRefNo.TabIndex = 6
        Me.lblRefNo.Text = "Ref No"
        '
        'txtRefNo
        '
        Me.txtRefNo.Location = New System.Drawing.Point(130, 105)
        Me.txtRefNo.MaxLength = 10
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 7
        '
        'lblPayee
        '
        Me.lblPayee.AutoSize = True
        Me.lblPayee.Location = New System.Drawing.Point(12, 139)
        Me.lblPayee.Name = "lblPayee"
        Me.lblPayee.Size = New System.Drawing.Size(100, 13)
        Me.lblPayee.TabIndex = 8
        Me.lblPayee.Text = "Payee"
        '
        'txtPayee
        '
        Me.txtPayee.Location = New System.Drawing.Point(130, 135)
        Me.txtPayee.MaxLength = 50
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Size = New System.Drawing.Size(300, 20)
        Me.txtPayee.TabIndex = 9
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
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 199)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblAmount.TabIndex = 12
        Me.lblAmount.Text = "Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 195)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.ShowForeignCurr = False
        Me.curAmount.Size = New System.Drawing.Size(100, 20)
        Me.curAmount.TabIndex = 13
        Me.curAmount.Value = 0.0R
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
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(12, 289)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(100, 13)
        Me.lblStart.TabIndex = 17
        Me.lblStart.Text = "First Payment"
        '
        'dteStart
        '
        Me.dteStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteStart.Location = New System.Drawing.Point(130, 285)
        Me.dteStart.Name = "dteStart"
        Me.dteStart.Size = New System.Drawing.Size(110, 20)
        Me.dteStart.TabIndex = 18
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Location = New System.Drawing.Point(12, 319)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(100, 13)
        Me.lblInterval.TabIndex = 19
        Me.lblInterval.Text = "Every (months)"
        '
        'nudInterval
        '
        Me.nudInterval.Location = New System.Drawing.Point(130, 315)
        Me.nudInterval.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nudInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudInterval.Name = "nudInterval"
        Me.nudInterval.Size = New System.Drawing.Size(60, 20)
        Me.nudInterval.TabIndex = 20
        Me.nudInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblIterations
        '
        Me.lblIterations.AutoSize = True
        Me.lblIterations.Location = New System.Drawing.Point(12, 349)
        Me.lblIterations.Name = "lblIterations"
        Me.lblIterations.Size = New System.Drawing.Size(100, 13)
        Me.lblIterations.TabIndex = 21
        Me.lblIterations.Text = "Number of Payments"
        '
        'nudIterations
        '
        Me.nudIterations.Location = New System.Drawing.Point(130, 345)
        Me.nudIterations.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudIterations.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudIterations.Name = "nudIterations"
        Me.nudIterations.Size = New System.Drawing.Size(60, 20)
        Me.nudIterations.TabIndex = 22
        Me.nudIterations.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(300, 380)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(381, 380)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmRecurringBankPaymentAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(470, 415)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.nudIterations)
        Me.Controls.Add(Me.lblIterations)
        Me.Controls.Add(Me.nudInterval)
        Me.Controls.Add(Me.lblInterval)
        Me.Controls.Add(Me.dteStart)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.lupThirdParty)
        Me.Controls.Add(Me.lblThirdParty)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.txtDetail)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.txtPayee)
        Me.Controls.Add(Me.lblPayee)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.lupNominalCode)
        Me.Controls.Add(Me.lblNominalCode)
        Me.Controls.Add(Me.lupBankCode)
        Me.Controls.Add(Me.lblBankCode)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRecurringBankPaymentAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Cheque Payment"
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIterations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblBankCode As System.Windows.Forms.Label
    Friend WithEvents lupBankCode As RalriTec.ctlLookup
    Friend WithEvents lblNominalCode As System.Windows.Forms.Label
    Friend WithEvents lupNominalCode As RalriTec.ctlLookup
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblPayee As System.Windows.Forms.Label
    Friend WithEvents txtPayee As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblThirdParty As System.Windows.Forms.Label
    Friend WithEvents lupThirdParty As RalriTec.ctlLookup
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents dteStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents nudInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIterations As System.Windows.Forms.Label
    Friend WithEvents nudIterations As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
