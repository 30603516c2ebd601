<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransactionAdd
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
        Me.lblType = New System.Windows.Forms.Label()
        Me.lupType = New RalriTec.ctlLookup()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lupStaff = New RalriTec.ctlLookup()
        Me.lblDetail1 = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.lblDetail2 = New System.Windows.Forms.Label()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.lblAmountC1 = New System.Windows.Forms.Label()
        Me.curAmountC1 = New RalriTec.ctlCurrencyBox()
        Me.lblAmountC2 = New System.Windows.Forms.Label()
        Me.curAmountC2 = New RalriTec.ctlCurrencyBox()
        Me.lblAmountD1 = New System.Windows.Forms.Label()
        Me.curAmountD1 = New RalriTec.ctlCurrencyBox()
        Me.lblAmountD2 = New System.Windows.Forms.Label()
        Me.curAmountD2 = New RalriTec.ctlCurrencyBox()
        Me.lblThirdParty = New System.Windows.Forms.Label()
        Me.lupThirdParty = New RalriTec.ctlLookup()
        Me.chkIncludeInReturn = New System.Windows.Forms.CheckBox()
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
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(12, 49)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(100, 13)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = "Type"
        '
        'lupType
        '
        Me.lupType.AmountSplit = Nothing
        Me.lupType.ForceSplit = False
        Me.lupType.IsLocked = False
        Me.lupType.IsSplit = False
        Me.lupType.Location = New System.Drawing.Point(130, 45)
        Me.lupType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTRANTYPE
        Me.lupType.Name = "lupType"
        Me.lupType.NominalCodeSplit = Nothing
        Me.lupType.ShowSplit = False
        Me.lupType.Size = New System.Drawing.Size(174, 24)
        Me.lupType.SplitChecksumAmount = 0.0R
        Me.lupType.TabIndex = 3
        Me.lupType.TextField = "[PLEASE SELECT]"
        Me.lupType.Value = ""
        Me.lupType.VatCodeSplit = Nothing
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
        Me.txtRefNo.MaxLength = 25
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
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 105)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 7
        Me.ctlClientMatter.HideSplitLookup = True
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.Location = New System.Drawing.Point(12, 139)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(100, 13)
        Me.lblStaff.TabIndex = 8
        Me.lblStaff.Text = "Fee Earner"
        '
        'lupStaff
        '
        Me.lupStaff.AmountSplit = Nothing
        Me.lupStaff.ForceSplit = False
        Me.lupStaff.IsLocked = False
        Me.lupStaff.IsSplit = False
        Me.lupStaff.Location = New System.Drawing.Point(130, 135)
        Me.lupStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupStaff.Name = "lupStaff"
        Me.lupStaff.NominalCodeSplit = Nothing
        Me.lupStaff.ShowSplit = False
        Me.lupStaff.Size = New System.Drawing.Size(174, 24)
        Me.lupStaff.SplitChecksumAmount = 0.0R
        Me.lupStaff.TabIndex = 9
        Me.lupStaff.TextField = "[PLEASE SELECT]"
        Me.lupStaff.Value = ""
        Me.lupStaff.VatCodeSplit = Nothing
        '
        'lblDetail1
        '
        Me.lblDetail1.AutoSize = True
        Me.lblDetail1.Location = New System.Drawing.Point(12, 169)
        Me.lblDetail1.Name = "lblDetail1"
        Me.lblDetail1.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail1.TabIndex = 10
        Me.lblDetail1.Text = "Detail"
        '
        'txtDetail1
        '
        Me.txtDetail1.Location = New System.Drawing.Point(130, 165)
        Me.txtDetail1.MaxLength = 50
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail1.TabIndex = 11
        '
        'lblDetail2
        '
        Me.lblDetail2.AutoSize = True
        Me.lblDetail2.Location = New System.Drawing.Point(12, 199)
        Me.lblDetail2.Name = "lblDetail2"
        Me.lblDetail2.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail2.TabIndex = 12
        Me.lblDetail2.Text = "Detail 2"
        '
        'txtDetail2
        '
        Me.txtDetail2.Location = New System.Drawing.Point(130, 195)
        Me.txtDetail2.MaxLength = 50
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail2.TabIndex = 13
        '
        'lblAmountC1
        '
        Me.lblAmountC1.AutoSize = True
        Me.lblAmountC1.Location = New System.Drawing.Point(12, 229)
        Me.lblAmountC1.Name = "lblAmountC1"
        Me.lblAmountC1.Size = New System.Drawing.Size(100, 13)
        Me.lblAmountC1.TabIndex = 14
        Me.lblAmountC1.Text = "Current 1"
        '
        'curAmountC1
        '
        Me.curAmountC1.bNudgeFix = False
        Me.curAmountC1.IsReadOnly = False
        Me.curAmountC1.Location = New System.Drawing.Point(130, 225)
        Me.curAmountC1.Name = "curAmountC1"
        Me.curAmountC1.ShowForeignCurr = True
        Me.curAmountC1.Size = New System.Drawing.Size(231, 20)
        Me.curAmountC1.TabIndex = 15
        Me.curAmountC1.Value = 0.0R
        '
        'lblAmountC2
        '
        Me.lblAmountC2.AutoSize = True
        Me.lblAmountC2.Location = New System.Drawing.Point(12, 259)
        Me.lblAmountC2.Name = "lblAmountC2"
        Me.lblAmountC2.Size = New System.Drawing.Size(100, 13)
        Me.lblAmountC2.TabIndex = 16
        Me.lblAmountC2.Text = "Current 2"
        '
        'curAmountC2
        '
        Me.curAmountC2.bNudgeFix = False
        Me.curAmountC2.IsReadOnly = False
        Me.curAmountC2.Location = New System.Drawing.Point(130, 255)
        Me.curAmountC2.Name = "curAmountC2"
        Me.curAmountC2.ShowForeignCurr = True
        Me.curAmountC2.Size = New System.Drawing.Size(231, 20)
        Me.curAmountC2.TabIndex = 17
        Me.curAmountC2.Value = 0.0R
        '
        'lblAmountD1
        '
        Me.lblAmountD1.AutoSize = True
        Me.lblAmountD1.Location = New System.Drawing.Point(12, 289)
        Me.lblAmountD1.Name = "lblAmountD1"
        Me.lblAmountD1.Size = New System.Drawing.Size(100, 13)
        Me.lblAmountD1.TabIndex = 18
        Me.lblAmountD1.Text = "Deposit 1"
        '
        'curAmountD1
        '
        Me.curAmountD1.bNudgeFix = False
        Me.curAmountD1.IsReadOnly = False
        Me.curAmountD1.Location = New System.Drawing.Point(130, 285)
        Me.curAmountD1.Name = "curAmountD1"
        Me.curAmountD1.ShowForeignCurr = True
        Me.curAmountD1.Size = New System.Drawing.Size(231, 20)
        Me.curAmountD1.TabIndex = 19
        Me.curAmountD1.Value = 0.0R
        '
        'lblAmountD2
        '
        Me.lblAmountD2.AutoSize = True
        Me.lblAmountD2.Location = New System.Drawing.Point(12, 319)
        Me.lblAmountD2.Name = "lblAmountD2"
        Me.lblAmountD2.Size = New System.Drawing.Size(100, 13)
        Me.lblAmountD2.TabIndex = 20
        Me.lblAmountD2.Text = "Deposit 2"
        '
        'curAmountD2
        '
        Me.curAmountD2.bNudgeFix = False
        Me.curAmountD2.IsReadOnly = False
        Me.curAmountD2.Location = New System.Drawing.Point(130, 315)
        Me.curAmountD2.Name = "curAmountD2"
        Me.curAmountD2.ShowForeignCurr = True
        Me.curAmountD2.Size = New System.Drawing.Size(231, 20)
        Me.curAmountD2.TabIndex = 21
        Me.curAmountD2.Value = 0.0R
        '
        'lblThirdParty
        '
        Me.lblThirdParty.AutoSize = True
        Me.lblThirdParty.Location = New System.Drawing.Point(12, 349)
        Me.lblThirdParty.Name = "lblThirdParty"
        Me.lblThirdParty.Size = New System.Drawing.Size(100, 13)
        Me.lblThirdParty.TabIndex = 22
        Me.lblThirdParty.Text = "3rd Party"
        '
        'lupThirdParty
        '
        Me.lupThirdParty.AmountSplit = Nothing
        Me.lupThirdParty.ForceSplit = False
        Me.lupThirdParty.IsLocked = False
        Me.lupThirdParty.IsSplit = False
        Me.lupThirdParty.Location = New System.Drawing.Point(130, 345)
        Me.lupThirdParty.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
        Me.lupThirdParty.Name = "lupThirdParty"
        Me.lupThirdParty.NominalCodeSplit = Nothing
        Me.lupThirdParty.ShowSplit = False
        Me.lupThirdParty.Size = New System.Drawing.Size(174, 24)
        Me.lupThirdParty.SplitChecksumAmount = 0.0R
        Me.lupThirdParty.TabIndex = 23
        Me.lupThirdParty.TextField = "[PLEASE SELECT]"
        Me.lupThirdParty.Value = ""
        Me.lupThirdParty.VatCodeSplit = Nothing
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 375)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(150, 17)
        Me.chkIncludeInReturn.TabIndex = 24
        Me.chkIncludeInReturn.Text = "Include in return"
        Me.chkIncludeInReturn.UseVisualStyleBackColor = True
        Me.chkIncludeInReturn.AutoSize = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(420, 410)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 25
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(501, 410)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmClientTransactionAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 445)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.lupThirdParty)
        Me.Controls.Add(Me.lblThirdParty)
        Me.Controls.Add(Me.curAmountD2)
        Me.Controls.Add(Me.lblAmountD2)
        Me.Controls.Add(Me.curAmountD1)
        Me.Controls.Add(Me.lblAmountD1)
        Me.Controls.Add(Me.curAmountC2)
        Me.Controls.Add(Me.lblAmountC2)
        Me.Controls.Add(Me.curAmountC1)
        Me.Controls.Add(Me.lblAmountC1)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.lblDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail1)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.lupType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientTransactionAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transaction"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lupType As RalriTec.ctlLookup
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents lblDetail1 As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail2 As System.Windows.Forms.Label
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAmountC1 As System.Windows.Forms.Label
    Friend WithEvents curAmountC1 As RalriTec.ctlCurrencyBox
    Friend WithEvents lblAmountC2 As System.Windows.Forms.Label
    Friend WithEvents curAmountC2 As RalriTec.ctlCurrencyBox
    Friend WithEvents lblAmountD1 As System.Windows.Forms.Label
    Friend WithEvents curAmountD1 As RalriTec.ctlCurrencyBox
    Friend WithEvents lblAmountD2 As System.Windows.Forms.Label
    Friend WithEvents curAmountD2 As RalriTec.ctlCurrencyBox
    Friend WithEvents lblThirdParty As System.Windows.Forms.Label
    Friend WithEvents lupThirdParty As RalriTec.ctlLookup
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
