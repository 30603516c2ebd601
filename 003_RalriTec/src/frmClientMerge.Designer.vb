<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientMerge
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtFilename = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.btnFileLookup = New System.Windows.Forms.Button()
        Me.lupFeeEarner = New RalriTec.ctlLookup()
        Me.lupClientType = New RalriTec.ctlLookup()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fee Earner"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "File"
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(124, 87)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(252, 20)
        Me.txtFilename.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(314, 122)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(233, 122)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        '
        'btnFileLookup
        '
        Me.btnFileLookup.Location = New System.Drawing.Point(375, 87)
        Me.btnFileLookup.Name = "btnFileLookup"
        Me.btnFileLookup.Size = New System.Drawing.Size(27, 23)
        Me.btnFileLookup.TabIndex = 12
        Me.btnFileLookup.Text = "..."
        Me.btnFileLookup.UseVisualStyleBackColor = True
        '
        'lupFeeEarner
        '
        Me.lupFeeEarner.AmountSplit = Nothing
        Me.lupFeeEarner.ForceSplit = False
        Me.lupFeeEarner.IsLocked = False
        Me.lupFeeEarner.IsSplit = False
        Me.lupFeeEarner.Location = New System.Drawing.Point(124, 53)
        Me.lupFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupFeeEarner.Name = "lupFeeEarner"
        Me.lupFeeEarner.NominalCodeSplit = Nothing
        Me.lupFeeEarner.ShowSplit = False
        Me.lupFeeEarner.Size = New System.Drawing.Size(174, 24)
        Me.lupFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupFeeEarner.TabIndex = 3
        Me.lupFeeEarner.TextField = "[PLEASE SELECT]"
        Me.lupFeeEarner.Value = ""
        Me.lupFeeEarner.VatCodeSplit = Nothing
        '
        'lupClientType
        '
        Me.lupClientType.AmountSplit = Nothing
        Me.lupClientType.ForceSplit = False
        Me.lupClientType.IsLocked = False
        Me.lupClientType.IsSplit = False
        Me.lupClientType.Location = New System.Drawing.Point(124, 23)
        Me.lupClientType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTTYPE
        Me.lupClientType.Name = "lupClientType"
        Me.lupClientType.NominalCodeSplit = Nothing
        Me.lupClientType.ShowSplit = False
        Me.lupClientType.Size = New System.Drawing.Size(174, 24)
        Me.lupClientType.SplitChecksumAmount = 0.0R
        Me.lupClientType.TabIndex = 2
        Me.lupClientType.TextField = "[PLEASE SELECT]"
        Me.lupClientType.Value = ""
        Me.lupClientType.VatCodeSplit = Nothing
        '
        'frmClientMerge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 156)
        Me.Controls.Add(Me.btnFileLookup)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtFilename)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lupFeeEarner)
        Me.Controls.Add(Me.lupClientType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmClientMerge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create Merge File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lupClientType As RalriTec.ctlLookup
    Friend WithEvents lupFeeEarner As RalriTec.ctlLookup
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFilename As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnFileLookup As System.Windows.Forms.Button
End Class
