<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeriodEnd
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
        Me.chkClearNominal = New System.Windows.Forms.CheckBox()
        Me.chkClearOffice = New System.Windows.Forms.CheckBox()
        Me.chkClearClient = New System.Windows.Forms.CheckBox()
        Me.chkClearPurchases = New System.Windows.Forms.CheckBox()
        Me.chkClearThirdParty = New System.Windows.Forms.CheckBox()
        Me.lblClearNominalResult = New System.Windows.Forms.Label()
        Me.lblResultClearOffice = New System.Windows.Forms.Label()
        Me.lblResultClearClient = New System.Windows.Forms.Label()
        Me.lblResultClearPurchases = New System.Windows.Forms.Label()
        Me.lblResultClearThirdParty = New System.Windows.Forms.Label()
        Me.lblResultClearNominal = New System.Windows.Forms.Label()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.pnlBefore = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.dteAsAt = New System.Windows.Forms.DateTimePicker()
        Me.lblAsAt = New System.Windows.Forms.Label()
        Me.lupIandICode = New RalriTec.ctlLookup()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBefore.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkClearNominal
        '
        Me.chkClearNominal.AutoSize = True
        Me.chkClearNominal.Location = New System.Drawing.Point(25, 75)
        Me.chkClearNominal.Name = "chkClearNominal"
        Me.chkClearNominal.Size = New System.Drawing.Size(91, 17)
        Me.chkClearNominal.TabIndex = 0
        Me.chkClearNominal.Text = "Clear Nominal"
        Me.chkClearNominal.UseVisualStyleBackColor = True
        '
        'chkClearOffice
        '
        Me.chkClearOffice.AutoSize = True
        Me.chkClearOffice.Location = New System.Drawing.Point(25, 98)
        Me.chkClearOffice.Name = "chkClearOffice"
        Me.chkClearOffice.Size = New System.Drawing.Size(81, 17)
        Me.chkClearOffice.TabIndex = 1
        Me.chkClearOffice.Text = "Clear Office"
        Me.chkClearOffice.UseVisualStyleBackColor = True
        '
        'chkClearClient
        '
        Me.chkClearClient.AutoSize = True
        Me.chkClearClient.Location = New System.Drawing.Point(25, 121)
        Me.chkClearClient.Name = "chkClearClient"
        Me.chkClearClient.Size = New System.Drawing.Size(79, 17)
        Me.chkClearClient.TabIndex = 2
        Me.chkClearClient.Text = "Clear Client"
        Me.chkClearClient.UseVisualStyleBackColor = True
        '
        'chkClearPurchases
        '
        Me.chkClearPurchases.AutoSize = True
        Me.chkClearPurchases.Location = New System.Drawing.Point(25, 171)
        Me.chkClearPurchases.Name = "chkClearPurchases"
        Me.chkClearPurchases.Size = New System.Drawing.Size(103, 17)
        Me.chkClearPurchases.TabIndex = 4
        Me.chkClearPurchases.Text = "Clear Purchases"
        Me.chkClearPurchases.UseVisualStyleBackColor = True
        '
        'chkClearThirdParty
        '
        Me.chkClearThirdParty.AutoSize = True
        Me.chkClearThirdParty.Location = New System.Drawing.Point(25, 194)
        Me.chkClearThirdParty.Name = "chkClearThirdParty"
        Me.chkClearThirdParty.Size = New System.Drawing.Size(104, 17)
        Me.chkClearThirdParty.TabIndex = 5
        Me.chkClearThirdParty.Text = "Clear Third Party"
        Me.chkClearThirdParty.UseVisualStyleBackColor = True
        '
        'lblClearNominalResult
        '
        Me.lblClearNominalResult.AutoSize = True
        Me.lblClearNominalResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearNominalResult.Location = New System.Drawing.Point(152, 79)
        Me.lblClearNominalResult.Name = "lblClearNominalResult"
        Me.lblClearNominalResult.Size = New System.Drawing.Size(0, 13)
        Me.lblClearNominalResult.TabIndex = 7
        '
        'lblResultClearOffice
        '
        Me.lblResultClearOffice.AutoSize = True
        Me.lblResultClearOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultClearOffice.Location = New System.Drawing.Point(152, 102)
        Me.lblResultClearOffice.Name = "lblResultClearOffice"
        Me.lblResultClearOffice.Size = New System.Drawing.Size(0, 13)
        Me.lblResultClearOffice.TabIndex = 8
        '
        'lblResultClearClient
        '
        Me.lblResultClearClient.AutoSize = True
        Me.lblResultClearClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultClearClient.Location = New System.Drawing.Point(152, 122)
        Me.lblResultClearClient.Name = "lblResultClearClient"
        Me.lblResultClearClient.Size = New System.Drawing.Size(0, 13)
        Me.lblResultClearClient.TabIndex = 9
        '
        'lblResultClearPurchases
        '
        Me.lblResultClearPurchases.AutoSize = True
        Me.lblResultClearPurchases.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultClearPurchases.Location = New System.Drawing.Point(152, 175)
        Me.lblResultClearPurchases.Name = "lblResultClearPurchases"
        Me.lblResultClearPurchases.Size = New System.Drawing.Size(0, 13)
        Me.lblResultClearPurchases.TabIndex = 10
        '
        'lblResultClearThirdParty
        '
        Me.lblResultClearThirdParty.AutoSize = True
        Me.lblResultClearThirdParty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultClearThirdParty.Location = New System.Drawing.Point(152, 195)
        Me.lblResultClearThirdParty.Name = "lblResultClearThirdParty"
        Me.lblResultClearThirdParty.Size = New System.Drawing.Size(0, 13)
        Me.lblResultClearThirdParty.TabIndex = 11
        '
        'lblResultClearNominal
        '
        Me.lblResultClearNominal.AutoSize = True
        Me.lblResultClearNominal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultClearNominal.Location = New System.Drawing.Point(149, 75)
        Me.lblResultClearNominal.Name = "lblResultClearNominal"
        Me.lblResultClearNominal.Size = New System.Drawing.Size(0, 13)
        Me.lblResultClearNominal.TabIndex = 12
        '
        'txtClient
        '
        Me.txtClient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClient.Location = New System.Drawing.Point(152, 138)
        Me.txtClient.MaxLength = 10
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(82, 20)
        Me.txtClient.TabIndex = 3
        '
        'pnlBefore
        '
        Me.pnlBefore.Controls.Add(Me.btnCancel)
        Me.pnlBefore.Controls.Add(Me.btnProceed)
        Me.pnlBefore.Location = New System.Drawing.Point(12, 230)
        Me.pnlBefore.Name = "pnlBefore"
        Me.pnlBefore.Size = New System.Drawing.Size(345, 39)
        Me.pnlBefore.TabIndex = 13
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(259, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnProceed
        '
        Me.btnProceed.Location = New System.Drawing.Point(0, 8)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(75, 23)
        Me.btnProceed.TabIndex = 8
        Me.btnProceed.Text = "PROCEED"
        Me.btnProceed.UseVisualStyleBackColor = True
        '
        'dteAsAt
        '
        Me.dteAsAt.Location = New System.Drawing.Point(132, 10)
        Me.dteAsAt.Name = "dteAsAt"
        Me.dteAsAt.Size = New System.Drawing.Size(194, 20)
        Me.dteAsAt.TabIndex = 14
        '
        'lblAsAt
        '
        Me.lblAsAt.AutoSize = True
        Me.lblAsAt.Location = New System.Drawing.Point(22, 14)
        Me.lblAsAt.Name = "lblAsAt"
        Me.lblAsAt.Size = New System.Drawing.Size(32, 13)
        Me.lblAsAt.TabIndex = 15
        Me.lblAsAt.Text = "As At"
        '
        'lupIandICode
        '
        Me.lupIandICode.AmountSplit = Nothing
        Me.lupIandICode.ForceSplit = False
        Me.lupIandICode.IsLocked = False
        Me.lupIandICode.IsSplit = False
        Me.lupIandICode.Location = New System.Drawing.Point(132, 36)
        Me.lupIandICode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupIandICode.Name = "lupIandICode"
        Me.lupIandICode.NominalCodeSplit = Nothing
        Me.lupIandICode.ShowSplit = False
        Me.lupIandICode.Size = New System.Drawing.Size(257, 25)
        Me.lupIandICode.SplitChecksumAmount = 0.0R
        Me.lupIandICode.TabIndex = 101
        Me.lupIandICode.TextField = "[PLEASE SELECT]"
        Me.lupIandICode.Value = ""
        Me.lupIandICode.VatCodeSplit = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 13)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "I and E Appropiation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Client (Blank for all)"
        '
        'frmPeriodEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(369, 271)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lupIandICode)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblAsAt)
        Me.Controls.Add(Me.dteAsAt)
        Me.Controls.Add(Me.pnlBefore)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.lblResultClearNominal)
        Me.Controls.Add(Me.lblResultClearThirdParty)
        Me.Controls.Add(Me.lblResultClearPurchases)
        Me.Controls.Add(Me.lblResultClearClient)
        Me.Controls.Add(Me.lblResultClearOffice)
        Me.Controls.Add(Me.lblClearNominalResult)
        Me.Controls.Add(Me.chkClearThirdParty)
        Me.Controls.Add(Me.chkClearPurchases)
        Me.Controls.Add(Me.chkClearClient)
        Me.Controls.Add(Me.chkClearOffice)
        Me.Controls.Add(Me.chkClearNominal)
        Me.Name = "frmPeriodEnd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Period End Routines"
        Me.pnlBefore.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkClearNominal As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearOffice As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearClient As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearPurchases As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearThirdParty As System.Windows.Forms.CheckBox
    Friend WithEvents lblClearNominalResult As System.Windows.Forms.Label
    Friend WithEvents lblResultClearOffice As System.Windows.Forms.Label
    Friend WithEvents lblResultClearClient As System.Windows.Forms.Label
    Friend WithEvents lblResultClearPurchases As System.Windows.Forms.Label
    Friend WithEvents lblResultClearThirdParty As System.Windows.Forms.Label
    Friend WithEvents lblResultClearNominal As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents pnlBefore As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnProceed As System.Windows.Forms.Button
    Friend WithEvents dteAsAt As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAsAt As System.Windows.Forms.Label
    Friend WithEvents lupIandICode As RalriTec.ctlLookup
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
