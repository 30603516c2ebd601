<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransactionMultAdd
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
        Me.lblCorD = New System.Windows.Forms.Label()
        Me.cboCorD = New System.Windows.Forms.ComboBox()
        Me.lblTotalAmount = New System.Windows.Forms.Label()
        Me.curTotalAmount = New RalriTec.ctlCurrencyBox()
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lupStaff = New RalriTec.ctlLookup()
        Me.lblDetail1 = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.lblDetail2 = New System.Windows.Forms.Label()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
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
        'lblCorD
        '
        Me.lblCorD.AutoSize = True
        Me.lblCorD.Location = New System.Drawing.Point(12, 109)
        Me.lblCorD.Name = "lblCorD"
        Me.lblCorD.Size = New System.Drawing.Size(100, 13)
        Me.lblCorD.TabIndex = 6
        Me.lblCorD.Text = "Account"
        '
        'cboCorD
        '
        Me.cboCorD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCorD.FormattingEnabled = True
        Me.cboCorD.Items.AddRange(New Object() {"C1", "C2", "D1", "D2"})
        Me.cboCorD.Location = New System.Drawing.Point(130, 105)
        Me.cboCorD.Name = "cboCorD"
        Me.cboCorD.Size = New System.Drawing.Size(120, 21)
        Me.cboCorD.TabIndex = 7
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.AutoSize = True
        Me.lblTotalAmount.Location = New System.Drawing.Point(12, 139)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(100, 13)
        Me.lblTotalAmount.TabIndex = 8
        Me.lblTotalAmount.Text = "Total Amount"
        '
        'curTotalAmount
        '
        Me.curTotalAmount.bNudgeFix = False
        Me.curTotalAmount.IsReadOnly = False
        Me.curTotalAmount.Location = New System.Drawing.Point(130, 135)
        Me.curTotalAmount.Name = "curTotalAmount"
        Me.curTotalAmount.ShowForeignCurr = False
        Me.curTotalAmount.Size = New System.Drawing.Size(100, 20)
        Me.curTotalAmount.TabIndex = 9
        Me.curTotalAmount.Value = 0.0R
        '
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 169)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblClientMatter.TabIndex = 10
        Me.lblClientMatter.Text = "Clients/Matters"
        '
        'ctlClientMatter
        '
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 165)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 11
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
        'lblDetail1
        '
        Me.lblDetail1.AutoSize = True
        Me.lblDetail1.Location = New System.Drawing.Point(12, 229)
        Me.lblDetail1.Name = "lblDetail1"
        Me.lblDetail1.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail1.TabIndex = 14
        Me.lblDetail1.Text = "Detail"
        '
        'txtDetail1
        '
        Me.txtDetail1.Location = New System.Drawing.Point(130, 225)
        Me.txtDetail1.MaxLength = 50
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail1.TabIndex = 15
        '
        'lblDetail2
        '
        Me.lblDetail2.AutoSize = True
        Me.lblDetail2.Location = New System.Drawing.Point(12, 259)
        Me.lblDetail2.Name = "lblDetail2"
        Me.lblDetail2.Size = New System.Drawing.Size(100, 13)
        Me.lblDetail2.TabIndex = 16
        Me.lblDetail2.Text = "Detail 2"
        '
        'txtDetail2
        '
        Me.txtDetail2.Location = New System.Drawing.Point(130, 255)
        Me.txtDetail2.MaxLength = 50
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail2.TabIndex = 17
        '
        'lblThirdParty
        '
        Me.lblThirdParty.AutoSize = True
        Me.lblThirdParty.Location = New System.Drawing.Point(12, 289)
        Me.lblThirdParty.Name = "lblThirdParty"
        Me.lblThirdParty.Size = New System.Drawing.Size(100, 13)
        Me.lblThirdParty.TabIndex = 18
        Me.lblThirdParty.Text = "3rd Party"
        '
        'lupThirdParty
        '
        Me.lupThirdParty.AmountSplit = Nothing
        Me.lupThirdParty.ForceSplit = False
        Me.lupThirdParty.IsLocked = False
        Me.lupThirdParty.IsSplit = False
        Me.lupThirdParty.Location = New System.Drawing.Point(130, 285)
        Me.lupThirdParty.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
        Me.lupThirdParty.Name = "lupThirdParty"
        Me.lupThirdParty.NominalCodeSplit = Nothing
        Me.lupThirdParty.ShowSplit = False
        Me.lupThirdParty.Size = New System.Drawing.Size(174, 24)
        Me.lupThirdParty.SplitChecksumAmount = 0.0R
        Me.lupThirdParty.TabIndex = 19
        Me.lupThirdParty.TextField = "[PLEASE SELECT]"
        Me.lupThirdParty.Value = ""
        Me.lupThirdParty.VatCodeSplit = Nothing
        '
        'chkIncludeInReturn
        '
        Me.chkIncludeInReturn.Location = New System.Drawing.Point(130, 315)
        Me.chkIncludeInReturn.Name = "chkIncludeInReturn"
        Me.chkIncludeInReturn.Size = New System.Drawing.Size(150, 17)
        Me.chkIncludeInReturn.TabIndex = 20
        Me.chkIncludeInReturn.Text = "Include in return"
        Me.chkIncludeInReturn.UseVisualStyleBackColor = True
        Me.chkIncludeInReturn.AutoSize = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(420, 350)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 21
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(501, 350)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmClientTransactionMultAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(590, 385)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkIncludeInReturn)
        Me.Controls.Add(Me.lupThirdParty)
        Me.Controls.Add(Me.lblThirdParty)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.lblDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail1)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.curTotalAmount)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.cboCorD)
        Me.Controls.Add(Me.lblCorD)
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
        Me.Name = "frmClientTransactionMultAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transactions - Multiple"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lupType As RalriTec.ctlLookup
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblCorD As System.Windows.Forms.Label
    Friend WithEvents cboCorD As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents curTotalAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents lblDetail1 As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDetail2 As System.Windows.Forms.Label
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents lblThirdParty As System.Windows.Forms.Label
    Friend WithEvents lupThirdParty As RalriTec.ctlLookup
    Friend WithEvents chkIncludeInReturn As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
