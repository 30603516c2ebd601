<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlLicenceDisplay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtLicenceID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRegistrationID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIssue = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtExpiry = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMaxUsers = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtBrowsers = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtModules = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Licence ID"
        '
        'txtLicenceID
        '
        Me.txtLicenceID.Location = New System.Drawing.Point(130, 12)
        Me.txtLicenceID.Name = "txtLicenceID"
        Me.txtLicenceID.Size = New System.Drawing.Size(300, 20)
        Me.txtLicenceID.ReadOnly = True
        Me.txtLicenceID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Registration ID"
        '
        'txtRegistrationID
        '
        Me.txtRegistrationID.Location = New System.Drawing.Point(130, 42)
        Me.txtRegistrationID.Name = "txtRegistrationID"
        Me.txtRegistrationID.Size = New System.Drawing.Size(300, 20)
        Me.txtRegistrationID.ReadOnly = True
        Me.txtRegistrationID.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 72)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(300, 20)
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Issued"
        '
        'txtIssue
        '
        Me.txtIssue.Location = New System.Drawing.Point(130, 102)
        Me.txtIssue.Name = "txtIssue"
        Me.txtIssue.Size = New System.Drawing.Size(300, 20)
        Me.txtIssue.ReadOnly = True
        Me.txtIssue.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Expires"
        '
        'txtExpiry
        '
        Me.txtExpiry.Location = New System.Drawing.Point(130, 132)
        Me.txtExpiry.Name = "txtExpiry"
        Me.txtExpiry.Size = New System.Drawing.Size(300, 20)
        Me.txtExpiry.ReadOnly = True
        Me.txtExpiry.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Users"
        '
        'txtMaxUsers
        '
        Me.txtMaxUsers.Location = New System.Drawing.Point(130, 162)
        Me.txtMaxUsers.Name = "txtMaxUsers"
        Me.txtMaxUsers.Size = New System.Drawing.Size(300, 20)
        Me.txtMaxUsers.ReadOnly = True
        Me.txtMaxUsers.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Browser users"
        '
        'txtBrowsers
        '
        Me.txtBrowsers.Location = New System.Drawing.Point(130, 192)
        Me.txtBrowsers.Name = "txtBrowsers"
        Me.txtBrowsers.Size = New System.Drawing.Size(300, 20)
        Me.txtBrowsers.ReadOnly = True
        Me.txtBrowsers.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Modules"
        '
        'txtModules
        '
        Me.txtModules.Location = New System.Drawing.Point(130, 222)
        Me.txtModules.Name = "txtModules"
        Me.txtModules.Size = New System.Drawing.Size(300, 20)
        Me.txtModules.ReadOnly = True
        Me.txtModules.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Status"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(130, 252)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(300, 20)
        Me.txtStatus.ReadOnly = True
        Me.txtStatus.TabIndex = 8
        '
        'ctlLicenceDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Size = New System.Drawing.Size(450, 290)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtModules)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtBrowsers)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMaxUsers)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtExpiry)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtIssue)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtRegistrationID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtLicenceID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ctlLicenceDisplay"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLicenceID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRegistrationID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIssue As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtExpiry As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMaxUsers As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtBrowsers As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtModules As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
End Class
