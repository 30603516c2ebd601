<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomise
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
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grdCustomiseColumns = New System.Windows.Forms.DataGridView()
        Me.sFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bVisible = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.grdCustomiseColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(295, 328)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(376, 328)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grdCustomiseColumns
        '
        Me.grdCustomiseColumns.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCustomiseColumns.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sFieldName, Me.bVisible})
        Me.grdCustomiseColumns.Location = New System.Drawing.Point(12, 12)
        Me.grdCustomiseColumns.Name = "grdCustomiseColumns"
        Me.grdCustomiseColumns.Size = New System.Drawing.Size(439, 296)
        Me.grdCustomiseColumns.TabIndex = 2
        '
        'sFieldName
        '
        Me.sFieldName.DataPropertyName = "sFieldName"
        Me.sFieldName.HeaderText = "Field"
        Me.sFieldName.Name = "sFieldName"
        '
        'bVisible
        '
        Me.bVisible.DataPropertyName = "bVisible"
        Me.bVisible.HeaderText = "Visible"
        Me.bVisible.Name = "bVisible"
        '
        'frmCustomise
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 363)
        Me.Controls.Add(Me.grdCustomiseColumns)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "frmCustomise"
        Me.Text = "Customise grid columns"
        CType(Me.grdCustomiseColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grdCustomiseColumns As System.Windows.Forms.DataGridView
    Friend WithEvents sFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bVisible As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
