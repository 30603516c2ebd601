<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransaction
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdClientTrans = New System.Windows.Forms.DataGridView()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CorDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ODFlagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TickedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TPRCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TPRFlagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncomeTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLIENTBANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaDataSet2 = New RalriTec.PribetiaDataSet2()
        Me.CLIENTBANKTableAdapter = New RalriTec.PribetiaDataSet2TableAdapters.CLIENTBANKTableAdapter()
        Me.txtSelectedTransNo = New System.Windows.Forms.TextBox()
        Me.pnlControl = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlControlStandard = New System.Windows.Forms.Panel()
        Me.btnAddMultiple = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.pnlControlCBCategory = New System.Windows.Forms.Panel()
        Me.btnCBCategoryCancel = New System.Windows.Forms.Button()
        Me.btnCBCategorySelect = New System.Windows.Forms.Button()
        Me.CtlCustomise1 = New RalriTec.ctlCustomise()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        CType(Me.grdClientTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTBANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlControl.SuspendLayout()
        Me.pnlControlStandard.SuspendLayout()
        Me.pnlControlCBCategory.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdClientTrans
        '
        Me.grdClientTrans.AllowUserToAddRows = False
        Me.grdClientTrans.AllowUserToDeleteRows = False
        Me.grdClientTrans.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Silver
        Me.grdClientTrans.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.grdClientTrans.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdClientTrans.AutoGenerateColumns = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientTrans.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdClientTrans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdClientTrans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.AccNoDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.BankDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.StaffDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.CorDDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.ODFlagDataGridViewTextBoxColumn, Me.TickedDataGridViewCheckBoxColumn, Me.TPRCodeDataGridViewTextBoxColumn, Me.TPRFlagDataGridViewTextBoxColumn, Me.IncomeTypeDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn})
        Me.grdClientTrans.DataSource = Me.CLIENTBANKBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdClientTrans.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdClientTrans.Location = New System.Drawing.Point(19, 43)
        Me.grdClientTrans.MultiSelect = False
        Me.grdClientTrans.Name = "grdClientTrans"
        Me.grdClientTrans.ReadOnly = True
        Me.grdClientTrans.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdClientTrans.Size = New System.Drawing.Size(898, 348)
        Me.grdClientTrans.TabIndex = 0
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccNoDataGridViewTextBoxColumn
        '
        Me.AccNoDataGridViewTextBoxColumn.DataPropertyName = "AccNo"
        Me.AccNoDataGridViewTextBoxColumn.HeaderText = "AccNo"
        Me.AccNoDataGridViewTextBoxColumn.Name = "AccNoDataGridViewTextBoxColumn"
        Me.AccNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MatterNoDataGridViewTextBoxColumn
        '
        Me.MatterNoDataGridViewTextBoxColumn.DataPropertyName = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn.HeaderText = "MatterNo"
        Me.MatterNoDataGridViewTextBoxColumn.Name = "MatterNoDataGridViewTextBoxColumn"
        Me.MatterNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BankDataGridViewTextBoxColumn
        '
        Me.BankDataGridViewTextBoxColumn.DataPropertyName = "Bank"
        Me.BankDataGridViewTextBoxColumn.HeaderText = "Bank"
        Me.BankDataGridViewTextBoxColumn.Name = "BankDataGridViewTextBoxColumn"
        Me.BankDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StaffDataGridViewTextBoxColumn
        '
        Me.StaffDataGridViewTextBoxColumn.DataPropertyName = "Staff"
        Me.StaffDataGridViewTextBoxColumn.HeaderText = "Staff"
        Me.StaffDataGridViewTextBoxColumn.Name = "StaffDataGridViewTextBoxColumn"
        Me.StaffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn
        '
        Me.DetailDataGridViewTextBoxColumn.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn.Name = "DetailDataGridViewTextBoxColumn"
        Me.DetailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail2DataGridViewTextBoxColumn
        '
        Me.Detail2DataGridViewTextBoxColumn.DataPropertyName = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.HeaderText = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.Name = "Detail2DataGridViewTextBoxColumn"
        Me.Detail2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CorDDataGridViewTextBoxColumn
        '
        Me.CorDDataGridViewTextBoxColumn.DataPropertyName = "CorD"
        Me.CorDDataGridViewTextBoxColumn.HeaderText = "CorD"
        Me.CorDDataGridViewTextBoxColumn.Name = "CorDDataGridViewTextBoxColumn"
        Me.CorDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ODFlagDataGridViewTextBoxColumn
        '
        Me.ODFlagDataGridViewTextBoxColumn.DataPropertyName = "ODFlag"
        Me.ODFlagDataGridViewTextBoxColumn.HeaderText = "ODFlag"
        Me.ODFlagDataGridViewTextBoxColumn.Name = "ODFlagDataGridViewTextBoxColumn"
        Me.ODFlagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TickedDataGridViewCheckBoxColumn
        '
        Me.TickedDataGridViewCheckBoxColumn.DataPropertyName = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.HeaderText = "Ticked"
        Me.TickedDataGridViewCheckBoxColumn.Name = "TickedDataGridViewCheckBoxColumn"
        Me.TickedDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'TPRCodeDataGridViewTextBoxColumn
        '
        Me.TPRCodeDataGridViewTextBoxColumn.DataPropertyName = "TPRCode"
        Me.TPRCodeDataGridViewTextBoxColumn.HeaderText = "TPRCode"
        Me.TPRCodeDataGridViewTextBoxColumn.Name = "TPRCodeDataGridViewTextBoxColumn"
        Me.TPRCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TPRFlagDataGridViewTextBoxColumn
        '
        Me.TPRFlagDataGridViewTextBoxColumn.DataPropertyName = "TPRFlag"
        Me.TPRFlagDataGridViewTextBoxColumn.HeaderText = "TPRFlag"
        Me.TPRFlagDataGridViewTextBoxColumn.Name = "TPRFlagDataGridViewTextBoxColumn"
        Me.TPRFlagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IncomeTypeDataGridViewTextBoxColumn
        '
        Me.IncomeTypeDataGridViewTextBoxColumn.DataPropertyName = "IncomeType"
        Me.IncomeTypeDataGridViewTextBoxColumn.HeaderText = "IncomeType"
        Me.IncomeTypeDataGridViewTextBoxColumn.Name = "IncomeTypeDataGridViewTextBoxColumn"
        Me.IncomeTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCurrDataGridViewTextBoxColumn
        '
        Me.ForeignCurrDataGridViewTextBoxColumn.DataPropertyName = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.HeaderText = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.Name = "ForeignCurrDataGridViewTextBoxColumn"
        Me.ForeignCurrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignAmtDataGridViewTextBoxColumn
        '
        Me.ForeignAmtDataGridViewTextBoxColumn.DataPropertyName = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn.HeaderText = "ForeignAmt"
        Me.ForeignAmtDataGridViewTextBoxColumn.Name = "ForeignAmtDataGridViewTextBoxColumn"
        Me.ForeignAmtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CLIENTBANKBindingSource
        '
        Me.CLIENTBANKBindingSource.DataMember = "CLIENTBANK"
        Me.CLIENTBANKBindingSource.DataSource = Me.PribetiaDataSet2
        '
        'PribetiaDataSet2
        '
        Me.PribetiaDataSet2.DataSetName = "PribetiaDataSet2"
        Me.PribetiaDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLIENTBANKTableAdapter
        '
        Me.CLIENTBANKTableAdapter.ClearBeforeFill = True
        '
        'txtSelectedTransNo
        '
        Me.txtSelectedTransNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSelectedTransNo.Enabled = False
        Me.txtSelectedTransNo.Location = New System.Drawing.Point(1, 271)
        Me.txtSelectedTransNo.Name = "txtSelectedTransNo"
        Me.txtSelectedTransNo.Size = New System.Drawing.Size(123, 20)
        Me.txtSelectedTransNo.TabIndex = 29
        '
        'pnlControl
        '
        Me.pnlControl.Controls.Add(Me.pnlControlStandard)
        Me.pnlControl.Controls.Add(Me.pnlControlCBCategory)
        Me.pnlControl.Location = New System.Drawing.Point(19, 397)
        Me.pnlControl.Name = "pnlControl"
        Me.pnlControl.Size = New System.Drawing.Size(898, 43)
        Me.pnlControl.TabIndex = 32
        '
        'pnlControlStandard
        '
        Me.pnlControlStandard.Controls.Add(Me.btnAddMultiple)
        Me.pnlControlStandard.Controls.Add(Me.btnClose)
        Me.pnlControlStandard.Controls.Add(Me.btnPrint)
        Me.pnlControlStandard.Controls.Add(Me.btnView)
        Me.pnlControlStandard.Controls.Add(Me.btnEdit)
        Me.pnlControlStandard.Controls.Add(Me.btnAdd)
        Me.pnlControlStandard.Location = New System.Drawing.Point(3, 3)
        Me.pnlControlStandard.Name = "pnlControlStandard"
        Me.pnlControlStandard.Size = New System.Drawing.Size(898, 36)
        Me.pnlControlStandard.TabIndex = 34
        '
        'btnAddMultiple
        '
        Me.btnAddMultiple.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddMultiple.Location = New System.Drawing.Point(3, 7)
        Me.btnAddMultiple.Name = "btnAddMultiple"
        Me.btnAddMultiple.Size = New System.Drawing.Size(86, 23)
        Me.btnAddMultiple.TabIndex = 34
        Me.btnAddMultiple.Tag = "_POSTTRANSACTIONS:ADDMULTI_"
        Me.btnAddMultiple.Text = "Add Multiple"
        Me.btnAddMultiple.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(820, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(730, 7)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 32
        Me.btnPrint.Tag = "_POSTTRANSACTIONS:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(640, 7)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 31
        Me.btnView.Tag = "_POSTTRANSACTIONS:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(550, 7)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 30
        Me.btnEdit.Tag = "_POSTTRANSACTIONS:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(460, 7)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Tag = "_POSTTRANSACTIONS:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlControlCBCategory
        '
        Me.pnlControlCBCategory.Controls.Add(Me.btnCBCategoryCancel)
        Me.pnlControlCBCategory.Controls.Add(Me.btnCBCategorySelect)
        Me.pnlControlCBCategory.Location = New System.Drawing.Point(3, 45)
        Me.pnlControlCBCategory.Name = "pnlControlCBCategory"
        Me.pnlControlCBCategory.Size = New System.Drawing.Size(898, 38)
        Me.pnlControlCBCategory.TabIndex = 35
        '
        'btnCBCategoryCancel
        '
        Me.btnCBCategoryCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCBCategoryCancel.Location = New System.Drawing.Point(820, 6)
        Me.btnCBCategoryCancel.Name = "btnCBCategoryCancel"
        Me.btnCBCategoryCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCBCategoryCancel.TabIndex = 32
        Me.btnCBCategoryCancel.Tag = "_POSTTRANSACTIONS:EDIT_"
        Me.btnCBCategoryCancel.Text = "Cancel"
        Me.btnCBCategoryCancel.UseVisualStyleBackColor = True
        '
        'btnCBCategorySelect
        '
        Me.btnCBCategorySelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCBCategorySelect.Location = New System.Drawing.Point(730, 6)
        Me.btnCBCategorySelect.Name = "btnCBCategorySelect"
        Me.btnCBCategorySelect.Size = New System.Drawing.Size(75, 23)
        Me.btnCBCategorySelect.TabIndex = 31
        Me.btnCBCategorySelect.Tag = "_POSTTRANSACTIONS:ADD_"
        Me.btnCBCategorySelect.Text = "Select"
        Me.btnCBCategorySelect.UseVisualStyleBackColor = True
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdClientTrans
        Me.CtlCustomise1.Location = New System.Drawing.Point(843, 12)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(81, 28)
        Me.CtlCustomise1.TabIndex = 20
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "RefNo"
        Me.CtlFind1.Grid = Me.grdClientTrans
        Me.CtlFind1.Location = New System.Drawing.Point(19, 12)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 31
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(372, 477)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 30
        '
        'frmClientTransaction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(929, 441)
        Me.Controls.Add(Me.pnlControl)
        Me.Controls.Add(Me.grdClientTrans)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.txtSelectedTransNo)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmClientTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transactions"
        CType(Me.grdClientTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTBANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlControl.ResumeLayout(False)
        Me.pnlControlStandard.ResumeLayout(False)
        Me.pnlControlCBCategory.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdClientTrans As System.Windows.Forms.DataGridView
    Friend WithEvents PribetiaDataSet2 As RalriTec.PribetiaDataSet2
    Friend WithEvents CLIENTBANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTBANKTableAdapter As RalriTec.PribetiaDataSet2TableAdapters.CLIENTBANKTableAdapter
    Friend WithEvents txtSelectedTransNo As System.Windows.Forms.TextBox
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CorDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ODFlagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TickedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TPRCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPRFlagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncomeTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForeignAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents pnlControl As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlControlStandard As System.Windows.Forms.Panel
    Friend WithEvents btnAddMultiple As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents pnlControlCBCategory As System.Windows.Forms.Panel
    Friend WithEvents btnCBCategoryCancel As System.Windows.Forms.Button
    Friend WithEvents btnCBCategorySelect As System.Windows.Forms.Button
End Class
