<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistration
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
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.grpPractice = New System.Windows.Forms.GroupBox()
        Me.lblP0 = New System.Windows.Forms.Label()
        Me.txtPracticeName = New System.Windows.Forms.TextBox()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtAddress3 = New System.Windows.Forms.TextBox()
        Me.txtAddress4 = New System.Windows.Forms.TextBox()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.txtVatNo = New System.Windows.Forms.TextBox()
        Me.btnSavePractice = New System.Windows.Forms.Button()
        Me.grpRegistration = New System.Windows.Forms.GroupBox()
        Me.lblR0 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lblR1 = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblR2 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lblR3 = New System.Windows.Forms.Label()
        Me.txtPrincipleUser = New System.Windows.Forms.TextBox()
        Me.lblR4 = New System.Windows.Forms.Label()
        Me.txtNumPCs = New System.Windows.Forms.TextBox()
        Me.lblR5 = New System.Windows.Forms.Label()
        Me.txtRegUserCode = New System.Windows.Forms.TextBox()
        Me.lblR6 = New System.Windows.Forms.Label()
        Me.txtRegPassword = New System.Windows.Forms.TextBox()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.btnLicence = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpPractice.SuspendLayout()
        Me.grpRegistration.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 12)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(848, 13)
        Me.lblStatus.Text = "Status"
        '
        'grpPractice
        '
        Me.grpPractice.Controls.Add(Me.lblP0)
        Me.grpPractice.Controls.Add(Me.txtPracticeName)
        Me.grpPractice.Controls.Add(Me.lblP1)
        Me.grpPractice.Controls.Add(Me.txtAddress1)
        Me.grpPractice.Controls.Add(Me.txtAddress2)
        Me.grpPractice.Controls.Add(Me.txtAddress3)
        Me.grpPractice.Controls.Add(Me.txtAddress4)
        Me.grpPractice.Controls.Add(Me.lblP5)
        Me.grpPractice.Controls.Add(Me.txtVatNo)
        Me.grpPractice.Controls.Add(Me.btnSavePractice)
        Me.grpPractice.Location = New System.Drawing.Point(12, 40)
        Me.grpPractice.Name = "grpPractice"
        Me.grpPractice.Size = New System.Drawing.Size(420, 235)
        Me.grpPractice.Text = "Practice details"
        '
        'lblP0
        '
        Me.lblP0.Location = New System.Drawing.Point(10, 25)
        Me.lblP0.Name = "lblP0"
        Me.lblP0.AutoSize = True
        Me.lblP0.Text = "Practice Name"
        '
        'txtPracticeName
        '
        Me.txtPracticeName.Location = New System.Drawing.Point(120, 22)
        Me.txtPracticeName.Name = "txtPracticeName"
        Me.txtPracticeName.Size = New System.Drawing.Size(285, 20)
        Me.txtPracticeName.TabIndex = 0
        '
        'lblP1
        '
        Me.lblP1.Location = New System.Drawing.Point(10, 51)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.AutoSize = True
        Me.lblP1.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(120, 48)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(285, 20)
        Me.txtAddress1.TabIndex = 1
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(120, 74)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(285, 20)
        Me.txtAddress2.TabIndex = 2
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(120, 100)
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(285, 20)
        Me.txtAddress3.TabIndex = 3
        '
        'txtAddress4
        '
        Me.txtAddress4.Location = New System.Drawing.Point(120, 126)
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.Size = New System.Drawing.Size(285, 20)
        Me.txtAddress4.TabIndex = 4
        '
        'lblP5
        '
        Me.lblP5.Location = New System.Drawing.Point(10, 155)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.AutoSize = True
        Me.lblP5.Text = "VAT No."
        '
        'txtVatNo
        '
        Me.txtVatNo.Location = New System.Drawing.Point(120, 152)
        Me.txtVatNo.Name = "txtVatNo"
        Me.txtVatNo.Size = New System.Drawing.Size(285, 20)
        Me.txtVatNo.TabIndex = 5
        '
        'btnSavePractice
        '
        Me.btnSavePractice.Location = New System.Drawing.Point(330, 200)
        Me.btnSavePractice.Name = "btnSavePractice"
        Me.btnSavePractice.Size = New System.Drawing.Size(75, 23)
        Me.btnSavePractice.Text = "Save"
        Me.btnSavePractice.TabIndex = 6
        Me.btnSavePractice.UseVisualStyleBackColor = True
        '
        'grpRegistration
        '
        Me.grpRegistration.Controls.Add(Me.lblR0)
        Me.grpRegistration.Controls.Add(Me.txtPhone)
        Me.grpRegistration.Controls.Add(Me.lblR1)
        Me.grpRegistration.Controls.Add(Me.txtFax)
        Me.grpRegistration.Controls.Add(Me.lblR2)
        Me.grpRegistration.Controls.Add(Me.txtEmail)
        Me.grpRegistration.Controls.Add(Me.lblR3)
        Me.grpRegistration.Controls.Add(Me.txtPrincipleUser)
        Me.grpRegistration.Controls.Add(Me.lblR4)
        Me.grpRegistration.Controls.Add(Me.txtNumPCs)
        Me.grpRegistration.Controls.Add(Me.lblR5)
        Me.grpRegistration.Controls.Add(Me.txtRegUserCode)
        Me.grpRegistration.Controls.Add(Me.lblR6)
        Me.grpRegistration.Controls.Add(Me.txtRegPassword)
        Me.grpRegistration.Controls.Add(Me.btnRegister)
        Me.grpRegistration.Location = New System.Drawing.Point(440, 40)
        Me.grpRegistration.Name = "grpRegistration"
        Me.grpRegistration.Size = New System.Drawing.Size(420, 235)
        Me.grpRegistration.Text = "Registration"
        '
        'lblR0
        '
        Me.lblR0.Location = New System.Drawing.Point(10, 25)
        Me.lblR0.Name = "lblR0"
        Me.lblR0.AutoSize = True
        Me.lblR0.Text = "Phone"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(140, 22)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(265, 20)
        Me.txtPhone.TabIndex = 7
        '
        'lblR1
        '
        Me.lblR1.Location = New System.Drawing.Point(10, 51)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.AutoSize = True
        Me.lblR1.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(140, 48)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(265, 20)
        Me.txtFax.TabIndex = 8
        '
        'lblR2
        '
        Me.lblR2.Location = New System.Drawing.Point(10, 77)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.AutoSize = True
        Me.lblR2.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(140, 74)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(265, 20)
        Me.txtEmail.TabIndex = 9
        '
        'lblR3
        '
        Me.lblR3.Location = New System.Drawing.Point(10, 103)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.AutoSize = True
        Me.lblR3.Text = "Principal user"
        '
        'txtPrincipleUser
        '
        Me.txtPrincipleUser.Location = New System.Drawing.Point(140, 100)
        Me.txtPrincipleUser.Name = "txtPrincipleUser"
        Me.txtPrincipleUser.Size = New System.Drawing.Size(265, 20)
        Me.txtPrincipleUser.TabIndex = 10
        '
        'lblR4
        '
        Me.lblR4.Location = New System.Drawing.Point(10, 129)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.AutoSize = True
        Me.lblR4.Text = "Number of PCs"
        '
        'txtNumPCs
        '
        Me.txtNumPCs.Location = New System.Drawing.Point(140, 126)
        Me.txtNumPCs.Name = "txtNumPCs"
        Me.txtNumPCs.Size = New System.Drawing.Size(265, 20)
        Me.txtNumPCs.TabIndex = 11
        '
        'lblR5
        '
        Me.lblR5.Location = New System.Drawing.Point(10, 155)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.AutoSize = True
        Me.lblR5.Text = "Registration code"
        '
        'txtRegUserCode
        '
        Me.txtRegUserCode.Location = New System.Drawing.Point(140, 152)
        Me.txtRegUserCode.Name = "txtRegUserCode"
        Me.txtRegUserCode.Size = New System.Drawing.Size(265, 20)
        Me.txtRegUserCode.TabIndex = 12
        '
        'lblR6
        '
        Me.lblR6.Location = New System.Drawing.Point(10, 181)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.AutoSize = True
        Me.lblR6.Text = "Registration password"
        '
        'txtRegPassword
        '
        Me.txtRegPassword.Location = New System.Drawing.Point(140, 178)
        Me.txtRegPassword.Name = "txtRegPassword"
        Me.txtRegPassword.Size = New System.Drawing.Size(265, 20)
        Me.txtRegPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRegPassword.TabIndex = 13
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(330, 200)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(75, 23)
        Me.btnRegister.Text = "Register"
        Me.btnRegister.TabIndex = 14
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'btnLicence
        '
        Me.btnLicence.Location = New System.Drawing.Point(12, 290)
        Me.btnLicence.Name = "btnLicence"
        Me.btnLicence.Size = New System.Drawing.Size(75, 23)
        Me.btnLicence.Text = "Licence..."
        Me.btnLicence.TabIndex = 15
        Me.btnLicence.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(704, 290)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnContinue.TabIndex = 16
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(785, 290)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Text = "Close"
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.TabIndex = 17
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ClientSize = New System.Drawing.Size(872, 325)
        Me.CancelButton = Me.btnClose
        Me.Text = "Pribetia.NET Registration and Licencing"
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnLicence)
        Me.Controls.Add(Me.grpRegistration)
        Me.Controls.Add(Me.grpPractice)
        Me.Controls.Add(Me.lblStatus)
        Me.Name = "frmRegistration"
        Me.grpPractice.ResumeLayout(False)
        Me.grpPractice.PerformLayout()
        Me.grpRegistration.ResumeLayout(False)
        Me.grpRegistration.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents grpPractice As System.Windows.Forms.GroupBox
    Friend WithEvents lblP0 As System.Windows.Forms.Label
    Friend WithEvents txtPracticeName As System.Windows.Forms.TextBox
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents lblP5 As System.Windows.Forms.Label
    Friend WithEvents txtVatNo As System.Windows.Forms.TextBox
    Friend WithEvents btnSavePractice As System.Windows.Forms.Button
    Friend WithEvents grpRegistration As System.Windows.Forms.GroupBox
    Friend WithEvents lblR0 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblR1 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblR3 As System.Windows.Forms.Label
    Friend WithEvents txtPrincipleUser As System.Windows.Forms.TextBox
    Friend WithEvents lblR4 As System.Windows.Forms.Label
    Friend WithEvents txtNumPCs As System.Windows.Forms.TextBox
    Friend WithEvents lblR5 As System.Windows.Forms.Label
    Friend WithEvents txtRegUserCode As System.Windows.Forms.TextBox
    Friend WithEvents lblR6 As System.Windows.Forms.Label
    Friend WithEvents txtRegPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents btnLicence As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
