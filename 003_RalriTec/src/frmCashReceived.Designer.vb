<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceived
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grdCashReceived = New System.Windows.Forms.DataGridView()
        Me.TransNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QueryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Detail5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewCashReceivedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PribetiaDataSet1 = New RalriTec.PribetiaDataSet1()
        Me.ViewCashReceivedTableAdapter = New RalriTec.PribetiaDataSet1TableAdapters.viewCashReceivedTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.btnView = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtSelectedTransNo = New System.Windows.Forms.TextBox()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton()
        Me.CtlCustomise1 = New RalriTec.ctlCustomise()
        CType(Me.grdCashReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewCashReceivedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PribetiaDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdCashReceived
        '
        Me.grdCashReceived.AllowUserToAddRows = False
        Me.grdCashReceived.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdCashReceived.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCashReceived.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCashReceived.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCashReceived.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdCashReceived.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCashReceived.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TransNo, Me.RefNoDataGridViewTextBoxColumn, Me.QueryDateDataGridViewTextBoxColumn, Me.AccNoDataGridViewTextBoxColumn, Me.MatterNoDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.NomCodeDataGridViewTextBoxColumn, Me.LogCodeDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.VatDataGridViewTextBoxColumn, Me.VatAmountDataGridViewTextBoxColumn, Me.TotalAmountDataGridViewTextBoxColumn, Me.Detail1DataGridViewTextBoxColumn, Me.Detail2DataGridViewTextBoxColumn, Me.Detail3DataGridViewTextBoxColumn, Me.Detail4DataGridViewTextBoxColumn, Me.Detail5DataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn})
        Me.grdCashReceived.DataSource = Me.ViewCashReceivedBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCashReceived.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdCashReceived.Location = New System.Drawing.Point(12, 43)
        Me.grdCashReceived.Name = "grdCashReceived"
        Me.grdCashReceived.ReadOnly = True
        Me.grdCashReceived.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCashReceived.Size = New System.Drawing.Size(931, 371)
        Me.grdCashReceived.TabIndex = 0
        '
        'TransNo
        '
        Me.TransNo.DataPropertyName = "Number"
        Me.TransNo.HeaderText = "Number"
        Me.TransNo.Name = "TransNo"
        Me.TransNo.ReadOnly = True
        '
        'RefNoDataGridViewTextBoxColumn
        '
        Me.RefNoDataGridViewTextBoxColumn.DataPropertyName = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.HeaderText = "RefNo"
        Me.RefNoDataGridViewTextBoxColumn.Name = "RefNoDataGridViewTextBoxColumn"
        Me.RefNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QueryDateDataGridViewTextBoxColumn
        '
        Me.QueryDateDataGridViewTextBoxColumn.DataPropertyName = "QueryDate"
        Me.QueryDateDataGridViewTextBoxColumn.HeaderText = "QueryDate"
        Me.QueryDateDataGridViewTextBoxColumn.Name = "QueryDateDataGridViewTextBoxColumn"
        Me.QueryDateDataGridViewTextBoxColumn.ReadOnly = True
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
        'NomCodeDataGridViewTextBoxColumn
        '
        Me.NomCodeDataGridViewTextBoxColumn.DataPropertyName = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.HeaderText = "NomCode"
        Me.NomCodeDataGridViewTextBoxColumn.Name = "NomCodeDataGridViewTextBoxColumn"
        Me.NomCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomCodeDataGridViewTextBoxColumn.Width = 80
        '
        'LogCodeDataGridViewTextBoxColumn
        '
        Me.LogCodeDataGridViewTextBoxColumn.DataPropertyName = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.HeaderText = "LogCode"
        Me.LogCodeDataGridViewTextBoxColumn.Name = "LogCodeDataGridViewTextBoxColumn"
        Me.LogCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.LogCodeDataGridViewTextBoxColumn.Width = 80
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.AmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VatDataGridViewTextBoxColumn
        '
        Me.VatDataGridViewTextBoxColumn.DataPropertyName = "Vat"
        Me.VatDataGridViewTextBoxColumn.HeaderText = "Vat"
        Me.VatDataGridViewTextBoxColumn.Name = "VatDataGridViewTextBoxColumn"
        Me.VatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VatAmountDataGridViewTextBoxColumn
        '
        Me.VatAmountDataGridViewTextBoxColumn.DataPropertyName = "VatAmount"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.VatAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.VatAmountDataGridViewTextBoxColumn.HeaderText = "VatAmount"
        Me.VatAmountDataGridViewTextBoxColumn.Name = "VatAmountDataGridViewTextBoxColumn"
        Me.VatAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalAmountDataGridViewTextBoxColumn
        '
        Me.TotalAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalAmount"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        Me.TotalAmountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TotalAmountDataGridViewTextBoxColumn.HeaderText = "TotalAmount"
        Me.TotalAmountDataGridViewTextBoxColumn.Name = "TotalAmountDataGridViewTextBoxColumn"
        Me.TotalAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail1DataGridViewTextBoxColumn
        '
        Me.Detail1DataGridViewTextBoxColumn.DataPropertyName = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.HeaderText = "Detail1"
        Me.Detail1DataGridViewTextBoxColumn.Name = "Detail1DataGridViewTextBoxColumn"
        Me.Detail1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail2DataGridViewTextBoxColumn
        '
        Me.Detail2DataGridViewTextBoxColumn.DataPropertyName = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.HeaderText = "Detail2"
        Me.Detail2DataGridViewTextBoxColumn.Name = "Detail2DataGridViewTextBoxColumn"
        Me.Detail2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail3DataGridViewTextBoxColumn
        '
        Me.Detail3DataGridViewTextBoxColumn.DataPropertyName = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn.HeaderText = "Detail3"
        Me.Detail3DataGridViewTextBoxColumn.Name = "Detail3DataGridViewTextBoxColumn"
        Me.Detail3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail4DataGridViewTextBoxColumn
        '
        Me.Detail4DataGridViewTextBoxColumn.DataPropertyName = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn.HeaderText = "Detail4"
        Me.Detail4DataGridViewTextBoxColumn.Name = "Detail4DataGridViewTextBoxColumn"
        Me.Detail4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Detail5DataGridViewTextBoxColumn
        '
        Me.Detail5DataGridViewTextBoxColumn.DataPropertyName = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn.HeaderText = "Detail5"
        Me.Detail5DataGridViewTextBoxColumn.Name = "Detail5DataGridViewTextBoxColumn"
        Me.Detail5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ViewCashReceivedBindingSource
        '
        Me.ViewCashReceivedBindingSource.DataMember = "viewCashReceived"
        Me.ViewCashReceivedBindingSource.DataSource = Me.PribetiaDataSet1
        '
        'PribetiaDataSet1
        '
        Me.PribetiaDataSet1.DataSetName = "PribetiaDataSet1"
        Me.PribetiaDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewCashReceivedTableAdapter
        '
        Me.ViewCashReceivedTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(868, 429)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 22
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(778, 429)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 21
        Me.btnPrint.Tag = "_CASHRECEIVED:PRINT_"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnTransfer
        '
        Me.btnTransfer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTransfer.Location = New System.Drawing.Point(23, 429)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 20
        Me.btnTransfer.Tag = "_CASHRECEIVED:TRANSFER_"
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(688, 429)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 19
        Me.btnView.Tag = "_CASHRECEIVED:VIEW_"
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(598, 429)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 18
        Me.btnEdit.Tag = "_CASHRECEIVED:EDIT_"
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(508, 429)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 17
        Me.btnAdd.Tag = "_CASHRECEIVED:ADD_"
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtSelectedTransNo
        '
        Me.txtSelectedTransNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSelectedTransNo.Enabled = False
        Me.txtSelectedTransNo.Location = New System.Drawing.Point(104, 429)
        Me.txtSelectedTransNo.Name = "txtSelectedTransNo"
        Me.txtSelectedTransNo.Size = New System.Drawing.Size(123, 20)
        Me.txtSelectedTransNo.TabIndex = 23
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(334, 412)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 24
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "RefNo"
        Me.CtlFind1.Grid = Me.grdCashReceived
        Me.CtlFind1.Location = New System.Drawing.Point(12, 12)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 25
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "cashreceivedlist.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(879, 12)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 26
        '
        'CtlCustomise1
        '
        Me.CtlCustomise1.Grid = Me.grdCashReceived
        Me.CtlCustomise1.Location = New System.Drawing.Point(789, 12)
        Me.CtlCustomise1.Name = "CtlCustomise1"
        Me.CtlCustomise1.Size = New System.Drawing.Size(84, 28)
        Me.CtlCustomise1.TabIndex = 27
        '
        'frmCashReceived
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(957, 461)
        Me.Controls.Add(Me.CtlCustomise1)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.grdCashReceived)
        Me.Controls.Add(Me.CtlFind1)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.txtSelectedTransNo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.KeyPreview = True
        Me.Name = "frmCashReceived"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Received List"
        CType(Me.grdCashReceived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewCashReceivedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PribetiaDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdCashReceived As System.Windows.Forms.DataGridView
    Friend WithEvents PribetiaDataSet1 As RalriTec.PribetiaDataSet1
    Friend WithEvents ViewCashReceivedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViewCashReceivedTableAdapter As RalriTec.PribetiaDataSet1TableAdapters.viewCashReceivedTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtSelectedTransNo As System.Windows.Forms.TextBox
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents TransNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QueryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
    Friend WithEvents CtlCustomise1 As RalriTec.ctlCustomise
End Class
