<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientTransfer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdClientTransfer = New System.Windows.Forms.DataGridView()
        Me.TransNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TransIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsTransferDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VwClientTransferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaDataSet3 = New RalriTec.PribetiaDataSet3()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CurrentToDepositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepositToCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatterToMatterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientToOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeToClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientBankToClientBankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VwClientTransferTableAdapter = New RalriTec.PribetiaDataSet3TableAdapters.vwClientTransferTableAdapter()
        Me.txtSelectedTransNo = New System.Windows.Forms.TextBox()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        CType(Me.grdClientTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwClientTransferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdClientTransfer
        '
        Me.grdClientTransfer.AllowUserToAddRows = False
        Me.grdClientTransfer.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdClientTransfer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdClientTransfer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdClientTransfer.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientTransfer.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdClientTransfer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdClientTransfer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TransNo, Me.DateDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.AccNoDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.BankDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.StaffDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.CorDDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.ODFlagDataGridViewTextBoxColumn, Me.TickedDataGridViewCheckBoxColumn, Me.TPRCodeDataGridViewTextBoxColumn, Me.TPRFlagDataGridViewTextBoxColumn, Me.IncomeTypeDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn, Me.ForeignAmtDataGridViewTextBoxColumn, Me.TransIDDataGridViewTextBoxColumn, Me.IsTransferDataGridViewCheckBoxColumn})
        Me.grdClientTransfer.DataSource = Me.VwClientTransferBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdClientTransfer.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdClientTransfer.Location = New System.Drawing.Point(33, 43)
        Me.grdClientTransfer.MultiSelect = False
        Me.grdClientTransfer.Name = "grdClientTransfer"
        Me.grdClientTransfer.ReadOnly = True
        Me.grdClientTransfer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdClientTransfer.Size = New System.Drawing.Size(944, 303)
        Me.grdClientTransfer.TabIndex = 0
        '
        'TransNo
        '
        Me.TransNo.DataPropertyName = "Number"
        Me.TransNo.HeaderText = "Number"
        Me.TransNo.Name = "TransNo"
        Me.TransNo.ReadOnly = True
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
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
        'TransIDDataGridViewTextBoxColumn
        '
        Me.TransIDDataGridViewTextBoxColumn.DataPropertyName = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.HeaderText = "TransID"
        Me.TransIDDataGridViewTextBoxColumn.Name = "TransIDDataGridViewTextBoxColumn"
        Me.TransIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IsTransferDataGridViewCheckBoxColumn
        '
        Me.IsTransferDataGridViewCheckBoxColumn.DataPropertyName = "IsTransfer"
        Me.IsTransferDataGridViewCheckBoxColumn.HeaderText = "IsTransfer"
        Me.IsTransferDataGridViewCheckBoxColumn.Name = "IsTransferDataGridViewCheckBoxColumn"
        Me.IsTransferDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'VwClientTransferBindingSource
        '
        Me.VwClientTransferBindingSource.DataMember = "vwClientTransfer"
        Me.VwClientTransferBindingSource.DataSource = Me.PribetiaDataSet3
        '
        'PribetiaDataSet3
        '
        Me.PribetiaDataSet3.DataSetName = "PribetiaDataSet3"
        Me.PribetiaDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(907, 378)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(817, 378)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 31
        Me.btnPrint.Tag = "_TRANSFERS:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(727, 378)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 30
        Me.btnView.Tag = "_TRANSFERS:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(637, 378)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 29
        Me.btnEdit.Tag = "_TRANSFERS:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(547, 378)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 28
        Me.btnAdd.Tag = "_TRANSFERS:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentToDepositToolStripMenuItem, Me.DepositToCurrentToolStripMenuItem, Me.MatterToMatterToolStripMenuItem, Me.ClientToOfficeToolStripMenuItem, Me.OfficeToClientToolStripMenuItem, Me.ClientBankToClientBankToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(208, 136)
        '
        'CurrentToDepositToolStripMenuItem
        '
        Me.CurrentToDepositToolStripMenuItem.Name = "CurrentToDepositToolStripMenuItem"
        Me.CurrentToDepositToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CurrentToDepositToolStripMenuItem.Text = "Current to Deposit"
        '
        'DepositToCurrentToolStripMenuItem
        '
        Me.DepositToCurrentToolStripMenuItem.Name = "DepositToCurrentToolStripMenuItem"
        Me.DepositToCurrentToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DepositToCurrentToolStripMenuItem.Text = "Deposit to Current"
        '
        'MatterToMatterToolStripMenuItem
        '
        Me.MatterToMatterToolStripMenuItem.Name = "MatterToMatterToolStripMenuItem"
        Me.MatterToMatterToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MatterToMatterToolStripMenuItem.Text = "Matter to Matter"
        '
        'ClientToOfficeToolStripMenuItem
        '
        Me.ClientToOfficeToolStripMenuItem.Name = "ClientToOfficeToolStripMenuItem"
        Me.ClientToOfficeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClientToOfficeToolStripMenuItem.Text = "Client to Office"
        '
        'OfficeToClientToolStripMenuItem
        '
        Me.OfficeToClientToolStripMenuItem.Name = "OfficeToClientToolStripMenuItem"
        Me.OfficeToClientToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.OfficeToClientToolStripMenuItem.Text = "Office to Client"
        '
        'ClientBankToClientBankToolStripMenuItem
        '
        Me.ClientBankToClientBankToolStripMenuItem.Name = "ClientBankToClientBankToolStripMenuItem"
        Me.ClientBankToClientBankToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClientBankToClientBankToolStripMenuItem.Text = "Client Bank to Client Bank"
        '
        'VwClientTransferTableAdapter
        '
        Me.VwClientTransferTableAdapter.ClearBeforeFill = True
        '
        'txtSelectedTransNo
        '
        Me.txtSelectedTransNo.Enabled = False
        Me.txtSelectedTransNo.Location = New System.Drawing.Point(33, 366)
        Me.txtSelectedTransNo.Name = "txtSelectedTransNo"
        Me.txtSelectedTransNo.Size = New System.Drawing.Size(123, 20)
        Me.txtSelectedTransNo.TabIndex = 33
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "RefNo"
        Me.CtlFind1.Grid = Me.grdClientTransfer
        Me.CtlFind1.Location = New System.Drawing.Point(33, 12)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 35
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(417, 366)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 34
        '
        'frmClientTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1006, 413)
        Me.Controls.Add(Me.grdClientTransfer)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.txtSelectedTransNo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmClientTransfer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Transfers"
        CType(Me.grdClientTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwClientTransferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdClientTransfer As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CurrentToDepositToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepositToCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MatterToMatterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientToOfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeToClientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientBankToClientBankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PribetiaDataSet3 As RalriTec.PribetiaDataSet3
    Friend WithEvents VwClientTransferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VwClientTransferTableAdapter As RalriTec.PribetiaDataSet3TableAdapters.vwClientTransferTableAdapter
    Friend WithEvents txtSelectedTransNo As System.Windows.Forms.TextBox
    Friend WithEvents TransNo As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents TransIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsTransferDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
End Class
