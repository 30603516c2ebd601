<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLedgerCard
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
        Me.txtMatter = New System.Windows.Forms.TextBox()
        Me.dteTo = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnLaunch = New System.Windows.Forms.Button()
        Me.dteFrom = New System.Windows.Forms.DateTimePicker()
        Me.chkShowClientLedgerOnly = New System.Windows.Forms.CheckBox()
        Me.chkUseOpeningBalance = New System.Windows.Forms.CheckBox()
        Me.chkSuppressAllocated = New System.Windows.Forms.CheckBox()
        Me.txtOurref = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtMatter
        '
        Me.txtMatter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMatter.Location = New System.Drawing.Point(86, 38)
        Me.txtMatter.MaxLength = 20
        Me.txtMatter.Name = "txtMatter"
        Me.txtMatter.Size = New System.Drawing.Size(94, 20)
        Me.txtMatter.TabIndex = 1
        '
        'dteTo
        '
        Me.dteTo.Location = New System.Drawing.Point(86, 91)
        Me.dteTo.Name = "dteTo"
        Me.dteTo.Size = New System.Drawing.Size(194, 20)
        Me.dteTo.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Matter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "To Date"
        '
        'txtClient
        '
        Me.txtClient.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClient.Location = New System.Drawing.Point(86, 12)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(94, 20)
        Me.txtClient.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Client"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(310, 231)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnLaunch
        '
        Me.btnLaunch.Location = New System.Drawing.Point(229, 231)
        Me.btnLaunch.Name = "btnLaunch"
        Me.btnLaunch.Size = New System.Drawing.Size(75, 23)
        Me.btnLaunch.TabIndex = 8
        Me.btnLaunch.Text = "Launch"
        Me.btnLaunch.UseVisualStyleBackColor = True
        '
        'dteFrom
        '
        Me.dteFrom.Enabled = False
        Me.dteFrom.Location = New System.Drawing.Point(195, 186)
        Me.dteFrom.Name = "dteFrom"
        Me.dteFrom.ShowCheckBox = True
        Me.dteFrom.Size = New System.Drawing.Size(194, 20)
        Me.dteFrom.TabIndex = 7
        '
        'chkShowClientLedgerOnly
        '
        Me.chkShowClientLedgerOnly.AutoSize = True
        Me.chkShowClientLedgerOnly.Location = New System.Drawing.Point(17, 165)
        Me.chkShowClientLedgerOnly.Name = "chkShowClientLedgerOnly"
        Me.chkShowClientLedgerOnly.Size = New System.Drawing.Size(163, 17)
        Me.chkShowClientLedgerOnly.TabIndex = 5
        Me.chkShowClientLedgerOnly.Text = "Show Client A/c Ledger Only"
        Me.chkShowClientLedgerOnly.UseVisualStyleBackColor = True
        '
        'chkUseOpeningBalance
        '
        Me.chkUseOpeningBalance.AutoSize = True
        Me.chkUseOpeningBalance.Location = New System.Drawing.Point(38, 189)
        Me.chkUseOpeningBalance.Name = "chkUseOpeningBalance"
        Me.chkUseOpeningBalance.Size = New System.Drawing.Size(130, 17)
        Me.chkUseOpeningBalance.TabIndex = 6
        Me.chkUseOpeningBalance.Text = "User opening balance"
        Me.chkUseOpeningBalance.UseVisualStyleBackColor = True
        '
        'chkSuppressAllocated
        '
        Me.chkSuppressAllocated.AutoSize = True
        Me.chkSuppressAllocated.Location = New System.Drawing.Point(17, 131)
        Me.chkSuppressAllocated.Name = "chkSuppressAllocated"
        Me.chkSuppressAllocated.Size = New System.Drawing.Size(181, 17)
        Me.chkSuppressAllocated.TabIndex = 4
        Me.chkSuppressAllocated.Text = "Suppress Allocated Transactions"
        Me.chkSuppressAllocated.UseVisualStyleBackColor = True
        '
        'txtOurref
        '
        Me.txtOurref.Enabled = False
        Me.txtOurref.Location = New System.Drawing.Point(86, 64)
        Me.txtOurref.MaxLength = 20
        Me.txtOurref.Name = "txtOurref"
        Me.txtOurref.Size = New System.Drawing.Size(94, 20)
        Me.txtOurref.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Our Ref"
        '
        'frmLedgerCard
        '
        Me.AcceptButton = Me.btnLaunch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 266)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtOurref)
        Me.Controls.Add(Me.chkSuppressAllocated)
        Me.Controls.Add(Me.chkUseOpeningBalance)
        Me.Controls.Add(Me.chkShowClientLedgerOnly)
        Me.Controls.Add(Me.dteFrom)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnLaunch)
        Me.Controls.Add(Me.txtMatter)
        Me.Controls.Add(Me.dteTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmLedgerCard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ledger Card"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMatter As System.Windows.Forms.TextBox
    Friend WithEvents dteTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnLaunch As System.Windows.Forms.Button
    Friend WithEvents dteFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkShowClientLedgerOnly As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseOpeningBalance As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressAllocated As System.Windows.Forms.CheckBox
    Friend WithEvents txtOurref As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
