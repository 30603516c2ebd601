<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalAdd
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
        Me.lblCode = New System.Windows.Forms.Label()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lupCategory = New RalriTec.ctlLookup()
        Me.lblFeeEarner = New System.Windows.Forms.Label()
        Me.lupFeeEarner = New RalriTec.ctlLookup()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(12, 19)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(110, 13)
        Me.lblCode.TabIndex = 0
        Me.lblCode.Text = "Code"
        '
        'txtCode
        '
        Me.txtCode.MaxLength = 3
        Me.txtCode.Location = New System.Drawing.Point(130, 15)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(60, 20)
        Me.txtCode.TabIndex = 1
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(12, 49)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(110, 13)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.MaxLength = 30
        Me.txtDescription.Location = New System.Drawing.Point(130, 45)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(250, 20)
        Me.txtDescription.TabIndex = 3
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(12, 79)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(110, 13)
        Me.lblCategory.TabIndex = 4
        Me.lblCategory.Text = "Category"
        '
        'lupCategory
        '
        Me.lupCategory.AmountSplit = Nothing
        Me.lupCategory.ForceSplit = False
        Me.lupCategory.IsLocked = False
        Me.lupCategory.IsSplit = False
        Me.lupCategory.Location = New System.Drawing.Point(130, 75)
        Me.lupCategory.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCATEGORY
        Me.lupCategory.Name = "lupCategory"
        Me.lupCategory.NominalCodeSplit = Nothing
        Me.lupCategory.ShowSplit = False
        Me.lupCategory.Size = New System.Drawing.Size(257, 25)
        Me.lupCategory.SplitChecksumAmount = 0.0R
        Me.lupCategory.TabIndex = 5
        Me.lupCategory.TextField = "[PLEASE SELECT]"
        '
        'lblFeeEarner
        '
        Me.lblFeeEarner.AutoSize = True
        Me.lblFeeEarner.Location = New System.Drawing.Point(12, 109)
        Me.lblFeeEarner.Name = "lblFeeEarner"
        Me.lblFeeEarner.Size = New System.Drawing.Size(110, 13)
        Me.lblFeeEarner.TabIndex = 6
        Me.lblFeeEarner.Text = "Fee Earner"
        '
        'lupFeeEarner
        '
        Me.lupFeeEarner.AmountSplit = Nothing
        Me.lupFeeEarner.ForceSplit = False
        Me.lupFeeEarner.IsLocked = False
        Me.lupFeeEarner.IsSplit = False
        Me.lupFeeEarner.Location = New System.Drawing.Point(130, 105)
        Me.lupFeeEarner.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupFeeEarner.Name = "lupFeeEarner"
        Me.lupFeeEarner.NominalCodeSplit = Nothing
        Me.lupFeeEarner.ShowSplit = False
        Me.lupFeeEarner.Size = New System.Drawing.Size(257, 25)
        Me.lupFeeEarner.SplitChecksumAmount = 0.0R
        Me.lupFeeEarner.TabIndex = 7
        Me.lupFeeEarner.TextField = "[PLEASE SELECT]"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 150)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(330, 150)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmNominalAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(420, 190)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lupFeeEarner)
        Me.Controls.Add(Me.lblFeeEarner)
        Me.Controls.Add(Me.lupCategory)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.lblCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNominalAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nominal Account"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lupCategory As RalriTec.ctlLookup
    Friend WithEvents lblFeeEarner As System.Windows.Forms.Label
    Friend WithEvents lupFeeEarner As RalriTec.ctlLookup
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
