<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTime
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdDisbursement = New System.Windows.Forms.DataGridView()
        Me.TimeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilledDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InvoiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PorNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForeignCurrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIMEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaDataSet10 = New RalriTec.PribetiaDataSet10()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.TIMETableAdapter = New RalriTec.PribetiaDataSet10TableAdapters.TIMETableAdapter()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton()
        Me.CtlCustomise1 = New RalriTec.ctlCustomise()
        CType(Me.grdDisbursement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIMEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdDisbursement
        '
        Me.grdDisbursement.AllowUserToAddRows = False
        Me.grdDisbursement.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdDisbursement.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdDisbursement.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDisbursement.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDisbursement.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdDisbursement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDisbursement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TimeID, Me.DateDataGridViewTextBoxColumn, Me.RefNoDataGridViewTextBoxColumn, Me.AccNoDataGridViewTextBoxColumn, Me.MatterDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.StaffDataGridViewTextBoxColumn, Me.DeptDataGridViewTextBoxColumn, Me.WorkDataGridViewTextBoxColumn, Me.UnitsDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.PostByDataGridViewTextBoxColumn, Me.DetailDataGridViewTextBoxColumn, Me.BilledDataGridViewCheckBoxColumn, Me.InvoiceDataGridViewTextBoxColumn, Me.PorNDataGridViewTextBoxColumn, Me.ForeignValueDataGridViewTextBoxColumn, Me.ForeignCostDataGridViewTextBoxColumn, Me.ForeignCurrDataGridViewTextBoxColumn})
        Me.grdDisbursement.DataSource = Me.TIMEBindingSource
        Me.grdDisbursement.Location = New System.Drawing.Point(12, 35)
        Me.grdDisbursement.Name = "grdDisbursement"
        Me.grdDisbursement.ReadOnly = True
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        Me.grdDisbursement.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grdDisbursement.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDisbursement.Size = New System.Drawing.Size(823, 278)
        Me.grdDisbursement.TabIndex = 1
        '
        'TimeID
        '
        Me.TimeID.DataPropertyName = "TimeID"
        Me.TimeID.HeaderText = "TimeID"
        Me.TimeID.Name = "TimeID"
        Me.TimeID.ReadOnly = True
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
        'MatterDataGridViewTextBoxColumn
        '
        Me.MatterDataGridViewTextBoxColumn.DataPropertyName = "Matter"
        Me.MatterDataGridViewTextBoxColumn.HeaderText = "Matter"
        Me.MatterDataGridViewTextBoxColumn.Name = "MatterDataGridViewTextBoxColumn"
        Me.MatterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StaffDataGridViewTextBoxColumn
        '
        Me.StaffDataGridViewTextBoxColumn.DataPropertyName = "Staff"
        Me.StaffDataGridViewTextBoxColumn.HeaderText = "Staff"
        Me.StaffDataGridViewTextBoxColumn.Name = "StaffDataGridViewTextBoxColumn"
        Me.StaffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeptDataGridViewTextBoxColumn
        '
        Me.DeptDataGridViewTextBoxColumn.DataPropertyName = "Dept"
        Me.DeptDataGridViewTextBoxColumn.HeaderText = "Dept"
        Me.DeptDataGridViewTextBoxColumn.Name = "DeptDataGridViewTextBoxColumn"
        Me.DeptDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WorkDataGridViewTextBoxColumn
        '
        Me.WorkDataGridViewTextBoxColumn.DataPropertyName = "Work"
        Me.WorkDataGridViewTextBoxColumn.HeaderText = "Work"
        Me.WorkDataGridViewTextBoxColumn.Name = "WorkDataGridViewTextBoxColumn"
        Me.WorkDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnitsDataGridViewTextBoxColumn
        '
        Me.UnitsDataGridViewTextBoxColumn.DataPropertyName = "Units"
        Me.UnitsDataGridViewTextBoxColumn.HeaderText = "Units"
        Me.UnitsDataGridViewTextBoxColumn.Name = "UnitsDataGridViewTextBoxColumn"
        Me.UnitsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostByDataGridViewTextBoxColumn
        '
        Me.PostByDataGridViewTextBoxColumn.DataPropertyName = "PostBy"
        Me.PostByDataGridViewTextBoxColumn.HeaderText = "PostBy"
        Me.PostByDataGridViewTextBoxColumn.Name = "PostByDataGridViewTextBoxColumn"
        Me.PostByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DetailDataGridViewTextBoxColumn
        '
        Me.DetailDataGridViewTextBoxColumn.DataPropertyName = "Detail"
        Me.DetailDataGridViewTextBoxColumn.HeaderText = "Detail"
        Me.DetailDataGridViewTextBoxColumn.Name = "DetailDataGridViewTextBoxColumn"
        Me.DetailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BilledDataGridViewCheckBoxColumn
        '
        Me.BilledDataGridViewCheckBoxColumn.DataPropertyName = "Billed"
        Me.BilledDataGridViewCheckBoxColumn.HeaderText = "Billed"
        Me.BilledDataGridViewCheckBoxColumn.Name = "BilledDataGridViewCheckBoxColumn"
        Me.BilledDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'InvoiceDataGridViewTextBoxColumn
        '
        Me.InvoiceDataGridViewTextBoxColumn.DataPropertyName = "Invoice"
        Me.InvoiceDataGridViewTextBoxColumn.HeaderText = "Invoice"
        Me.InvoiceDataGridViewTextBoxColumn.Name = "InvoiceDataGridViewTextBoxColumn"
        Me.InvoiceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PorNDataGridViewTextBoxColumn
        '
        Me.PorNDataGridViewTextBoxColumn.DataPropertyName = "PorN"
        Me.PorNDataGridViewTextBoxColumn.HeaderText = "PorN"
        Me.PorNDataGridViewTextBoxColumn.Name = "PorNDataGridViewTextBoxColumn"
        Me.PorNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignValueDataGridViewTextBoxColumn
        '
        Me.ForeignValueDataGridViewTextBoxColumn.DataPropertyName = "ForeignValue"
        Me.ForeignValueDataGridViewTextBoxColumn.HeaderText = "ForeignValue"
        Me.ForeignValueDataGridViewTextBoxColumn.Name = "ForeignValueDataGridViewTextBoxColumn"
        Me.ForeignValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCostDataGridViewTextBoxColumn
        '
        Me.ForeignCostDataGridViewTextBoxColumn.DataPropertyName = "ForeignCost"
        Me.ForeignCostDataGridViewTextBoxColumn.HeaderText = "ForeignCost"
        Me.ForeignCostDataGridViewTextBoxColumn.Name = "ForeignCostDataGridViewTextBoxColumn"
        Me.ForeignCostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForeignCurrDataGridViewTextBoxColumn
        '
        Me.ForeignCurrDataGridViewTextBoxColumn.DataPropertyName = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.HeaderText = "ForeignCurr"
        Me.ForeignCurrDataGridViewTextBoxColumn.Name = "ForeignCurrDataGridViewTextBoxColumn"
        Me.ForeignCurrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TIMEBindingSource
        '
        Me.TIMEBindingSource.DataMember = "TIME"
        Me.TIMEBindingSource.DataSource = Me.PribetiaDataSet10
        '
        'PribetiaDataSet10
        '
        Me.PribetiaDataSet10.DataSetName = "PribetiaDataSet10"
        Me.PribetiaDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(758, 330)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 19
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(668, 330)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 18
        Me.btnPrint.Tag = "_TIMEREC:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(578, 330)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 17
        Me.btnView.Tag = "_TIMEREC:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(488, 330)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 16
        Me.btnEdit.Tag = "_TIMEREC:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(398, 330)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 15
        Me.btnAdd.Tag = "_TIMEREC:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'TIMETableAdapter
        '
        Me.TIMETableAdapter.ClearBeforeFill = True
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(305, 330)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 20
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "timerecordinglist.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(771, 2)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 21
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdDisbursement
        Me.CtlCustomise1.Location = New System.Drawing.Point(681, 2)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(84, 28)
        Me.CtlCustomise1.TabIndex = 22
        '
        'frmTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(850, 363)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grdDisbursement)
        Me.Name = "frmTime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Timesheet Entries"
        CType(Me.grdDisbursement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIMEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

  End Sub
  Friend WithEvents grdDisbursement As System.Windows.Forms.DataGridView
  Friend WithEvents btnClose As System.Windows.Forms.Button
  Friend WithEvents btnPrint As System.Windows.Forms.Button
  Friend WithEvents btnView As System.Windows.Forms.Button
  Friend WithEvents btnEdit As System.Windows.Forms.Button
  Friend WithEvents btnAdd As System.Windows.Forms.Button
  Friend WithEvents PribetiaDataSet10 As RalriTec.PribetiaDataSet10
  Friend WithEvents TIMEBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents TIMETableAdapter As RalriTec.PribetiaDataSet10TableAdapters.TIMETableAdapter
  Friend WithEvents TimeID As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AccNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents MatterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StaffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DeptDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents WorkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents UnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PostByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BilledDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
  Friend WithEvents InvoiceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PorNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ForeignValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ForeignCostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ForeignCurrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
  Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
  Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
End Class
