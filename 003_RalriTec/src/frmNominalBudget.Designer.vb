<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalBudget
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdJournal = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComparativeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpGetNominalCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNominalCodes = New RalriTec.dsNominalCodes()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SpGetNominalCodesTableAdapter = New RalriTec.dsNominalCodesTableAdapters.spGetNominalCodesTableAdapter()
        CType(Me.grdJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetNominalCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNominalCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdJournal
        '
        Me.grdJournal.AllowUserToAddRows = False
        Me.grdJournal.AllowUserToDeleteRows = False
        Me.grdJournal.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        Me.grdJournal.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdJournal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdJournal.AutoGenerateColumns = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdJournal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdJournal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdJournal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.ComparativeDataGridViewTextBoxColumn, Me.CurrentDataGridViewTextBoxColumn, Me.Month1DataGridViewTextBoxColumn, Me.Month2DataGridViewTextBoxColumn, Me.Month3DataGridViewTextBoxColumn, Me.Month4DataGridViewTextBoxColumn, Me.Month5DataGridViewTextBoxColumn, Me.Month6DataGridViewTextBoxColumn, Me.Month7DataGridViewTextBoxColumn, Me.Month8DataGridViewTextBoxColumn, Me.Month9DataGridViewTextBoxColumn, Me.Month10DataGridViewTextBoxColumn, Me.Month11DataGridViewTextBoxColumn, Me.Month12DataGridViewTextBoxColumn})
        Me.grdJournal.DataSource = Me.SpGetNominalCodesBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdJournal.DefaultCellStyle = DataGridViewCellStyle19
        Me.grdJournal.Location = New System.Drawing.Point(21, 24)
        Me.grdJournal.MultiSelect = False
        Me.grdJournal.Name = "grdJournal"
        Me.grdJournal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdJournal.Size = New System.Drawing.Size(1048, 435)
        Me.grdJournal.TabIndex = 30
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.Frozen = True
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.DividerWidth = 5
        Me.DescriptionDataGridViewTextBoxColumn.Frozen = True
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 200
        '
        'ComparativeDataGridViewTextBoxColumn
        '
        Me.ComparativeDataGridViewTextBoxColumn.DataPropertyName = "Comparative"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.ComparativeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ComparativeDataGridViewTextBoxColumn.HeaderText = "Last year"
        Me.ComparativeDataGridViewTextBoxColumn.Name = "ComparativeDataGridViewTextBoxColumn"
        '
        'CurrentDataGridViewTextBoxColumn
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        Me.CurrentDataGridViewTextBoxColumn.DataPropertyName = "Current"
        Me.CurrentDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.CurrentDataGridViewTextBoxColumn.HeaderText = "Budget"
        Me.CurrentDataGridViewTextBoxColumn.Name = "CurrentDataGridViewTextBoxColumn"
        '
        'Month1DataGridViewTextBoxColumn
        '
        Me.Month1DataGridViewTextBoxColumn.DataPropertyName = "Month1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        Me.Month1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.Month1DataGridViewTextBoxColumn.HeaderText = "Bud Month1"
        Me.Month1DataGridViewTextBoxColumn.Name = "Month1DataGridViewTextBoxColumn"
        '
        'Month2DataGridViewTextBoxColumn
        '
        Me.Month2DataGridViewTextBoxColumn.DataPropertyName = "Month2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        Me.Month2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.Month2DataGridViewTextBoxColumn.HeaderText = "Bud Month2"
        Me.Month2DataGridViewTextBoxColumn.Name = "Month2DataGridViewTextBoxColumn"
        '
        'Month3DataGridViewTextBoxColumn
        '
        Me.Month3DataGridViewTextBoxColumn.DataPropertyName = "Month3"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C2"
        Me.Month3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.Month3DataGridViewTextBoxColumn.HeaderText = "Bud Month3"
        Me.Month3DataGridViewTextBoxColumn.Name = "Month3DataGridViewTextBoxColumn"
        '
        'Month4DataGridViewTextBoxColumn
        '
        Me.Month4DataGridViewTextBoxColumn.DataPropertyName = "Month4"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        Me.Month4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.Month4DataGridViewTextBoxColumn.HeaderText = "Bud Month4"
        Me.Month4DataGridViewTextBoxColumn.Name = "Month4DataGridViewTextBoxColumn"
        '
        'Month5DataGridViewTextBoxColumn
        '
        Me.Month5DataGridViewTextBoxColumn.DataPropertyName = "Month5"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        Me.Month5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.Month5DataGridViewTextBoxColumn.HeaderText = "Bud Month5"
        Me.Month5DataGridViewTextBoxColumn.Name = "Month5DataGridViewTextBoxColumn"
        '
        'Month6DataGridViewTextBoxColumn
        '
        Me.Month6DataGridViewTextBoxColumn.DataPropertyName = "Month6"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.Month6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.Month6DataGridViewTextBoxColumn.HeaderText = "Bud Month6"
        Me.Month6DataGridViewTextBoxColumn.Name = "Month6DataGridViewTextBoxColumn"
        '
        'Month7DataGridViewTextBoxColumn
        '
        Me.Month7DataGridViewTextBoxColumn.DataPropertyName = "Month7"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.Month7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.Month7DataGridViewTextBoxColumn.HeaderText = "Bud Month7"
        Me.Month7DataGridViewTextBoxColumn.Name = "Month7DataGridViewTextBoxColumn"
        '
        'Month8DataGridViewTextBoxColumn
        '
        Me.Month8DataGridViewTextBoxColumn.DataPropertyName = "Month8"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        Me.Month8DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.Month8DataGridViewTextBoxColumn.HeaderText = "Bud Month8"
        Me.Month8DataGridViewTextBoxColumn.Name = "Month8DataGridViewTextBoxColumn"
        '
        'Month9DataGridViewTextBoxColumn
        '
        Me.Month9DataGridViewTextBoxColumn.DataPropertyName = "Month9"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "C2"
        Me.Month9DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.Month9DataGridViewTextBoxColumn.HeaderText = "Bud Month9"
        Me.Month9DataGridViewTextBoxColumn.Name = "Month9DataGridViewTextBoxColumn"
        '
        'Month10DataGridViewTextBoxColumn
        '
        Me.Month10DataGridViewTextBoxColumn.DataPropertyName = "Month10"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "C2"
        Me.Month10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.Month10DataGridViewTextBoxColumn.HeaderText = "Bud Month10"
        Me.Month10DataGridViewTextBoxColumn.Name = "Month10DataGridViewTextBoxColumn"
        '
        'Month11DataGridViewTextBoxColumn
        '
        Me.Month11DataGridViewTextBoxColumn.DataPropertyName = "Month11"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        Me.Month11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.Month11DataGridViewTextBoxColumn.HeaderText = "Bud Month11"
        Me.Month11DataGridViewTextBoxColumn.Name = "Month11DataGridViewTextBoxColumn"
        '
        'Month12DataGridViewTextBoxColumn
        '
        Me.Month12DataGridViewTextBoxColumn.DataPropertyName = "Month12"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        Me.Month12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.Month12DataGridViewTextBoxColumn.HeaderText = "Bud Month12"
        Me.Month12DataGridViewTextBoxColumn.Name = "Month12DataGridViewTextBoxColumn"
        '
        'SpGetNominalCodesBindingSource
        '
        Me.SpGetNominalCodesBindingSource.DataMember = "spGetNominalCodes"
        Me.SpGetNominalCodesBindingSource.DataSource = Me.DsNominalCodes
        '
        'DsNominalCodes
        '
        Me.DsNominalCodes.DataSetName = "dsNominalCodes"
        Me.DsNominalCodes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(991, 475)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Tag = "_NOMINALACC:EDIT_"
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(901, 475)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 36
        Me.btnOK.Tag = "_NOMINALACC:ADD_"
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'SpGetNominalCodesTableAdapter
        '
        Me.SpGetNominalCodesTableAdapter.ClearBeforeFill = True
        '
        'frmNominalBudget
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1090, 508)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdJournal)
        Me.Name = "frmNominalBudget"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nominal Budget"
        CType(Me.grdJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetNominalCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNominalCodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdJournal As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents SpGetNominalCodesTableAdapter As RalriTec.dsNominalCodesTableAdapters.spGetNominalCodesTableAdapter
    Friend WithEvents SpGetNominalCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNominalCodes As RalriTec.dsNominalCodes
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComparativeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
