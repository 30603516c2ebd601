<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominal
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdJournal = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ComparativeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpGetNominalCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNominalCodes = New RalriTec.dsNominalCodes()
        Me.SpGetNominalCodesTableAdapter = New RalriTec.dsNominalCodesTableAdapters.spGetNominalCodesTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtSelectedCode = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NominalDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnBudget = New System.Windows.Forms.Button()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton()
        Me.CtlCustomise1 = New RalriTec.ctlCustomise()
        CType(Me.grdJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetNominalCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNominalCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdJournal
        '
        Me.grdJournal.AllowUserToAddRows = False
        Me.grdJournal.AllowUserToDeleteRows = False
        Me.grdJournal.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        Me.grdJournal.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grdJournal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdJournal.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdJournal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdJournal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdJournal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.Month1DataGridViewTextBoxColumn, Me.Month2DataGridViewTextBoxColumn, Me.Month3DataGridViewTextBoxColumn, Me.Month4DataGridViewTextBoxColumn, Me.Month5DataGridViewTextBoxColumn, Me.Month6DataGridViewTextBoxColumn, Me.Month7DataGridViewTextBoxColumn, Me.Month8DataGridViewTextBoxColumn, Me.Month9DataGridViewTextBoxColumn, Me.Month10DataGridViewTextBoxColumn, Me.Month11DataGridViewTextBoxColumn, Me.Month12DataGridViewTextBoxColumn, Me.ComparativeDataGridViewTextBoxColumn})
        Me.grdJournal.DataSource = Me.SpGetNominalCodesBindingSource
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdJournal.DefaultCellStyle = DataGridViewCellStyle35
        Me.grdJournal.Location = New System.Drawing.Point(12, 45)
        Me.grdJournal.MultiSelect = False
        Me.grdJournal.Name = "grdJournal"
        Me.grdJournal.ReadOnly = True
        Me.grdJournal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdJournal.Size = New System.Drawing.Size(960, 386)
        Me.grdJournal.TabIndex = 29
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.Frozen = True
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 120
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Frozen = True
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 480
        '
        'Month1DataGridViewTextBoxColumn
        '
        Me.Month1DataGridViewTextBoxColumn.DataPropertyName = "Month1"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "C2"
        Me.Month1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.Month1DataGridViewTextBoxColumn.HeaderText = "Month1"
        Me.Month1DataGridViewTextBoxColumn.Name = "Month1DataGridViewTextBoxColumn"
        Me.Month1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month2DataGridViewTextBoxColumn
        '
        Me.Month2DataGridViewTextBoxColumn.DataPropertyName = "Month2"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "C2"
        Me.Month2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.Month2DataGridViewTextBoxColumn.HeaderText = "Month2"
        Me.Month2DataGridViewTextBoxColumn.Name = "Month2DataGridViewTextBoxColumn"
        Me.Month2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month3DataGridViewTextBoxColumn
        '
        Me.Month3DataGridViewTextBoxColumn.DataPropertyName = "Month3"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "C2"
        Me.Month3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.Month3DataGridViewTextBoxColumn.HeaderText = "Month3"
        Me.Month3DataGridViewTextBoxColumn.Name = "Month3DataGridViewTextBoxColumn"
        Me.Month3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month4DataGridViewTextBoxColumn
        '
        Me.Month4DataGridViewTextBoxColumn.DataPropertyName = "Month4"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "C2"
        Me.Month4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.Month4DataGridViewTextBoxColumn.HeaderText = "Month4"
        Me.Month4DataGridViewTextBoxColumn.Name = "Month4DataGridViewTextBoxColumn"
        Me.Month4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month5DataGridViewTextBoxColumn
        '
        Me.Month5DataGridViewTextBoxColumn.DataPropertyName = "Month5"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.Month5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.Month5DataGridViewTextBoxColumn.HeaderText = "Month5"
        Me.Month5DataGridViewTextBoxColumn.Name = "Month5DataGridViewTextBoxColumn"
        Me.Month5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month6DataGridViewTextBoxColumn
        '
        Me.Month6DataGridViewTextBoxColumn.DataPropertyName = "Month6"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.Month6DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.Month6DataGridViewTextBoxColumn.HeaderText = "Month6"
        Me.Month6DataGridViewTextBoxColumn.Name = "Month6DataGridViewTextBoxColumn"
        Me.Month6DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month7DataGridViewTextBoxColumn
        '
        Me.Month7DataGridViewTextBoxColumn.DataPropertyName = "Month7"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "C2"
        Me.Month7DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.Month7DataGridViewTextBoxColumn.HeaderText = "Month7"
        Me.Month7DataGridViewTextBoxColumn.Name = "Month7DataGridViewTextBoxColumn"
        Me.Month7DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month8DataGridViewTextBoxColumn
        '
        Me.Month8DataGridViewTextBoxColumn.DataPropertyName = "Month8"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        Me.Month8DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.Month8DataGridViewTextBoxColumn.HeaderText = "Month8"
        Me.Month8DataGridViewTextBoxColumn.Name = "Month8DataGridViewTextBoxColumn"
        Me.Month8DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month9DataGridViewTextBoxColumn
        '
        Me.Month9DataGridViewTextBoxColumn.DataPropertyName = "Month9"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        Me.Month9DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.Month9DataGridViewTextBoxColumn.HeaderText = "Month9"
        Me.Month9DataGridViewTextBoxColumn.Name = "Month9DataGridViewTextBoxColumn"
        Me.Month9DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month10DataGridViewTextBoxColumn
        '
        Me.Month10DataGridViewTextBoxColumn.DataPropertyName = "Month10"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        Me.Month10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.Month10DataGridViewTextBoxColumn.HeaderText = "Month10"
        Me.Month10DataGridViewTextBoxColumn.Name = "Month10DataGridViewTextBoxColumn"
        Me.Month10DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month11DataGridViewTextBoxColumn
        '
        Me.Month11DataGridViewTextBoxColumn.DataPropertyName = "Month11"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        Me.Month11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.Month11DataGridViewTextBoxColumn.HeaderText = "Month11"
        Me.Month11DataGridViewTextBoxColumn.Name = "Month11DataGridViewTextBoxColumn"
        Me.Month11DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Month12DataGridViewTextBoxColumn
        '
        Me.Month12DataGridViewTextBoxColumn.DataPropertyName = "Month12"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "C2"
        Me.Month12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.Month12DataGridViewTextBoxColumn.HeaderText = "Month12"
        Me.Month12DataGridViewTextBoxColumn.Name = "Month12DataGridViewTextBoxColumn"
        Me.Month12DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ComparativeDataGridViewTextBoxColumn
        '
        Me.ComparativeDataGridViewTextBoxColumn.DataPropertyName = "Comparative"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.ComparativeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ComparativeDataGridViewTextBoxColumn.HeaderText = "Comparative"
        Me.ComparativeDataGridViewTextBoxColumn.Name = "ComparativeDataGridViewTextBoxColumn"
        Me.ComparativeDataGridViewTextBoxColumn.ReadOnly = True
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
        'SpGetNominalCodesTableAdapter
        '
        Me.SpGetNominalCodesTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(897, 447)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(807, 447)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 37
        Me.btnPrint.Tag = "_NOMINALACC:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(531, 447)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 36
        Me.btnView.Tag = "_NOMINALACC:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(441, 447)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 35
        Me.btnEdit.Tag = "_NOMINALACC:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(351, 447)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 34
        Me.btnAdd.Tag = "_NOMINALACC:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtSelectedCode
        '
        Me.txtSelectedCode.Enabled = False
        Me.txtSelectedCode.Location = New System.Drawing.Point(12, 449)
        Me.txtSelectedCode.Name = "txtSelectedCode"
        Me.txtSelectedCode.Size = New System.Drawing.Size(100, 20)
        Me.txtSelectedCode.TabIndex = 39
        Me.txtSelectedCode.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NominalDetailsToolStripMenuItem, Me.TrialBalanceToolStripMenuItem, Me.BudgetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 70)
        Me.ContextMenuStrip1.Text = "Report menu"
        '
        'NominalDetailsToolStripMenuItem
        '
        Me.NominalDetailsToolStripMenuItem.Name = "NominalDetailsToolStripMenuItem"
        Me.NominalDetailsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.NominalDetailsToolStripMenuItem.Text = "Nominal Details"
        '
        'TrialBalanceToolStripMenuItem
        '
        Me.TrialBalanceToolStripMenuItem.Name = "TrialBalanceToolStripMenuItem"
        Me.TrialBalanceToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TrialBalanceToolStripMenuItem.Text = "Trial Balance"
        '
        'BudgetToolStripMenuItem
        '
        Me.BudgetToolStripMenuItem.Name = "BudgetToolStripMenuItem"
        Me.BudgetToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.BudgetToolStripMenuItem.Text = "Budget"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(623, 447)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 42
        Me.btnDelete.Tag = "_NOMINALACC:PRINT_"
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnBudget
        '
        Me.btnBudget.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBudget.Location = New System.Drawing.Point(714, 447)
        Me.btnBudget.Name = "btnBudget"
        Me.btnBudget.Size = New System.Drawing.Size(75, 23)
        Me.btnBudget.TabIndex = 43
        Me.btnBudget.Tag = "_NOMINALACC:ADD_"
        Me.btnBudget.Text = "Budget"
        Me.btnBudget.UseVisualStyleBackColor = True
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "Code"
        Me.CtlFind1.Grid = Me.grdJournal
        Me.CtlFind1.Location = New System.Drawing.Point(12, 14)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 41
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(157, 447)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 40
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "nominallist.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(908, 14)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 44
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdJournal
        Me.CtlCustomise1.Location = New System.Drawing.Point(824, 14)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(78, 28)
        Me.CtlCustomise1.TabIndex = 45
        '
        'frmNominal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(991, 482)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.btnBudget)
        Me.Controls.Add(Me.grdJournal)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.txtSelectedCode)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.KeyPreview = True
        Me.Name = "frmNominal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of Nominal Codes"
        CType(Me.grdJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetNominalCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNominalCodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdJournal As System.Windows.Forms.DataGridView
    Friend WithEvents DsNominalCodes As RalriTec.dsNominalCodes
    Friend WithEvents SpGetNominalCodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpGetNominalCodesTableAdapter As RalriTec.dsNominalCodesTableAdapters.spGetNominalCodesTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtSelectedCode As System.Windows.Forms.TextBox
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NominalDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrialBalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BudgetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnBudget As System.Windows.Forms.Button
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents ComparativeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
    Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
End Class
