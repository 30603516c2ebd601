<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientAddressAdd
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
        Me.lblAccountNo = New System.Windows.Forms.Label()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.lblSurname = New System.Windows.Forms.Label()
        Me.txtSurname = New System.Windows.Forms.TextBox()
        Me.lblForename = New System.Windows.Forms.Label()
        Me.txtForename = New System.Windows.Forms.TextBox()
        Me.lblContact = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtAddress3 = New System.Windows.Forms.TextBox()
        Me.txtAddress4 = New System.Windows.Forms.TextBox()
        Me.lblPhoneH = New System.Windows.Forms.Label()
        Me.txtPhoneH = New System.Windows.Forms.TextBox()
        Me.lblPhoneW = New System.Windows.Forms.Label()
        Me.txtPhoneW = New System.Windows.Forms.TextBox()
        Me.lblPhoneM = New System.Windows.Forms.Label()
        Me.txtPhoneM = New System.Windows.Forms.TextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblAccountNo
        '
        Me.lblAccountNo.AutoSize = True
        Me.lblAccountNo.Location = New System.Drawing.Point(15, 19)
        Me.lblAccountNo.Name = "lblAccountNo"
        Me.lblAccountNo.Size = New System.Drawing.Size(60, 13)
        Me.lblAccountNo.TabIndex = 0
        Me.lblAccountNo.Text = "Client Code"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(100, 15)
        Me.txtAccountNo.MaxLength = 10
        Me.txtAccountNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(100, 20)
        Me.txtAccountNo.TabIndex = 1
        '
        'lblSurname
        '
        Me.lblSurname.AutoSize = True
        Me.lblSurname.Location = New System.Drawing.Point(15, 47)
        Me.lblSurname.Name = "lblSurname"
        Me.lblSurname.Size = New System.Drawing.Size(60, 13)
        Me.lblSurname.TabIndex = 2
        Me.lblSurname.Text = "Surname"
        '
        'txtSurname
        '
        Me.txtSurname.Location = New System.Drawing.Point(100, 43)
        Me.txtSurname.MaxLength = 40
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(200, 20)
        Me.txtSurname.TabIndex = 3
        '
        'lblForename
        '
        Me.lblForename.AutoSize = True
        Me.lblForename.Location = New System.Drawing.Point(15, 75)
        Me.lblForename.Name = "lblForename"
        Me.lblForename.Size = New System.Drawing.Size(60, 13)
        Me.lblForename.TabIndex = 4
        Me.lblForename.Text = "Forename"
        '
        'txtForename
        '
        Me.txtForename.Location = New System.Drawing.Point(100, 71)
        Me.txtForename.MaxLength = 30
        Me.txtForename.Name = "txtForename"
        Me.txtForename.Size = New System.Drawing.Size(200, 20)
        Me.txtForename.TabIndex = 5
        '
        'lblContact
        '
        Me.lblContact.AutoSize = True
        Me.lblContact.Location = New System.Drawing.Point(15, 103)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(60, 13)
        Me.lblContact.TabIndex = 6
        Me.lblContact.Text = "Contact"
        '
        'txtContact
        '
        Me.txtContact.Location = New System.Drawing.Point(100, 99)
        Me.txtContact.MaxLength = 40
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(200, 20)
        Me.txtContact.TabIndex = 7
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(15, 131)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(60, 13)
        Me.lblAddress.TabIndex = 8
        Me.lblAddress.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(100, 127)
        Me.txtAddress1.MaxLength = 30
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress1.TabIndex = 9
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(100, 155)
        Me.txtAddress2.MaxLength = 30
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress2.TabIndex = 10
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(100, 183)
        Me.txtAddress3.MaxLength = 30
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress3.TabIndex = 11
        '
        'txtAddress4
        '
        Me.txtAddress4.Location = New System.Drawing.Point(100, 211)
        Me.txtAddress4.MaxLength = 30
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress4.TabIndex = 12
        '
        'lblPhoneH
        '
        Me.lblPhoneH.AutoSize = True
        Me.lblPhoneH.Location = New System.Drawing.Point(15, 243)
        Me.lblPhoneH.Name = "lblPhoneH"
        Me.lblPhoneH.Size = New System.Drawing.Size(60, 13)
        Me.lblPhoneH.TabIndex = 13
        Me.lblPhoneH.Text = "Phone (Home)"
        '
        'txtPhoneH
        '
        Me.txtPhoneH.Location = New System.Drawing.Point(100, 239)
        Me.txtPhoneH.MaxLength = 20
        Me.txtPhoneH.Name = "txtPhoneH"
        Me.txtPhoneH.Size = New System.Drawing.Size(180, 20)
        Me.txtPhoneH.TabIndex = 14
        '
        'lblPhoneW
        '
        Me.lblPhoneW.AutoSize = True
        Me.lblPhoneW.Location = New System.Drawing.Point(15, 271)
        Me.lblPhoneW.Name = "lblPhoneW"
        Me.lblPhoneW.Size = New System.Drawing.Size(60, 13)
        Me.lblPhoneW.TabIndex = 15
        Me.lblPhoneW.Text = "Phone (Work)"
        '
        'txtPhoneW
        '
        Me.txtPhoneW.Location = New System.Drawing.Point(100, 267)
        Me.txtPhoneW.MaxLength = 20
        Me.txtPhoneW.Name = "txtPhoneW"
        Me.txtPhoneW.Size = New System.Drawing.Size(180, 20)
        Me.txtPhoneW.TabIndex = 16
        '
        'lblPhoneM
        '
        Me.lblPhoneM.AutoSize = True
        Me.lblPhoneM.Location = New System.Drawing.Point(15, 299)
        Me.lblPhoneM.Name = "lblPhoneM"
        Me.lblPhoneM.Size = New System.Drawing.Size(60, 13)
        Me.lblPhoneM.TabIndex = 17
        Me.lblPhoneM.Text = "Mobile"
        '
        'txtPhoneM
        '
        Me.txtPhoneM.Location = New System.Drawing.Point(100, 295)
        Me.txtPhoneM.MaxLength = 20
        Me.txtPhoneM.Name = "txtPhoneM"
        Me.txtPhoneM.Size = New System.Drawing.Size(180, 20)
        Me.txtPhoneM.TabIndex = 18
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(15, 327)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(60, 13)
        Me.lblFax.TabIndex = 19
        Me.lblFax.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(100, 323)
        Me.txtFax.MaxLength = 25
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(180, 20)
        Me.txtFax.TabIndex = 20
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(15, 355)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(60, 13)
        Me.lblEmail.TabIndex = 21
        Me.lblEmail.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(100, 351)
        Me.txtEmail.MaxLength = 25
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(180, 20)
        Me.txtEmail.TabIndex = 22
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(145, 385)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "Save"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(226, 385)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmClientAddressAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(314, 421)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtPhoneM)
        Me.Controls.Add(Me.lblPhoneM)
        Me.Controls.Add(Me.txtPhoneW)
        Me.Controls.Add(Me.lblPhoneW)
        Me.Controls.Add(Me.txtPhoneH)
        Me.Controls.Add(Me.lblPhoneH)
        Me.Controls.Add(Me.txtAddress4)
        Me.Controls.Add(Me.txtAddress3)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.txtForename)
        Me.Controls.Add(Me.lblForename)
        Me.Controls.Add(Me.txtSurname)
        Me.Controls.Add(Me.lblSurname)
        Me.Controls.Add(Me.txtAccountNo)
        Me.Controls.Add(Me.lblAccountNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientAddressAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Address"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAccountNo As System.Windows.Forms.Label
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents lblSurname As System.Windows.Forms.Label
    Friend WithEvents txtSurname As System.Windows.Forms.TextBox
    Friend WithEvents lblForename As System.Windows.Forms.Label
    Friend WithEvents txtForename As System.Windows.Forms.TextBox
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhoneH As System.Windows.Forms.Label
    Friend WithEvents txtPhoneH As System.Windows.Forms.TextBox
    Friend WithEvents lblPhoneW As System.Windows.Forms.Label
    Friend WithEvents txtPhoneW As System.Windows.Forms.TextBox
    Friend WithEvents lblPhoneM As System.Windows.Forms.Label
    Friend WithEvents txtPhoneM As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
