<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVatSplit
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.curChecksumTotal = New RalriTec.ctlCurrencyBox()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalHeading = New System.Windows.Forms.Label()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.grdSplitVat = New System.Windows.Forms.DataGridView()
        Me.VatCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlClientControls = New System.Windows.Forms.Panel()
        Me.btnClientDelete = New System.Windows.Forms.Button()
        Me.btnClientView = New System.Windows.Forms.Button()
        Me.btnClientEdit = New System.Windows.Forms.Button()
        Me.btnClientAdd = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdVatCodes = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATRATESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VatDataSet11 = New RalriTec.VatDataSet11()
        Me.txtVatCodeSplit = New System.Windows.Forms.TextBox()
        Me.txtAmountSplit = New System.Windows.Forms.TextBox()
        Me.VATRATESTableAdapter = New RalriTec.VatDataSet11TableAdapters.VATRATESTableAdapter()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grdSplitVat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClientControls.SuspendLayout()
        CType(Me.grdVatCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VATRATESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SplitContainer1.Location = New System.Drawing.Point(67, 41)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.curChecksumTotal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.curTotal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblTotalHeading)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnAccept)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdSplitVat)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlClientControls)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdVatCodes)
        Me.SplitContainer1.Size = New System.Drawing.Size(873, 455)
        Me.SplitContainer1.SplitterDistance = 422
        Me.SplitContainer1.TabIndex = 0
        '
        'curChecksumTotal
        '
        Me.curChecksumTotal.bNudgeFix = False
        Me.curChecksumTotal.Enabled = False
        Me.curChecksumTotal.IsReadOnly = False
        Me.curChecksumTotal.Location = New System.Drawing.Point(134, 426)
        Me.curChecksumTotal.Name = "curChecksumTotal"
        Me.curChecksumTotal.ShowForeignCurr = False
        Me.curChecksumTotal.Size = New System.Drawing.Size(97, 20)
        Me.curChecksumTotal.TabIndex = 95
        Me.curChecksumTotal.Value = 0.0R
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.Enabled = False
        Me.curTotal.IsReadOnly = False
        Me.curTotal.Location = New System.Drawing.Point(134, 395)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.ShowForeignCurr = False
        Me.curTotal.Size = New System.Drawing.Size(97, 20)
        Me.curTotal.TabIndex = 94
        Me.curTotal.Value = 0.0R
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 423)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Checksum: "
        '
        'lblTotalHeading
        '
        Me.lblTotalHeading.AutoSize = True
        Me.lblTotalHeading.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeading.Location = New System.Drawing.Point(16, 392)
        Me.lblTotalHeading.Name = "lblTotalHeading"
        Me.lblTotalHeading.Size = New System.Drawing.Size(48, 17)
        Me.lblTotalHeading.TabIndex = 92
        Me.lblTotalHeading.Text = "Total:"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(255, 423)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(66, 23)
        Me.btnAccept.TabIndex = 91
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'grdSplitVat
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdSplitVat.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitVat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdSplitVat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSplitVat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VatCode, Me.Amount})
        Me.grdSplitVat.Location = New System.Drawing.Point(19, 23)
        Me.grdSplitVat.Name = "grdSplitVat"
        Me.grdSplitVat.Size = New System.Drawing.Size(305, 354)
        Me.grdSplitVat.TabIndex = 90
        '
        'VatCode
        '
        Me.VatCode.DataPropertyName = "VatCode"
        Me.VatCode.HeaderText = "Vat Code"
        Me.VatCode.Name = "VatCode"
        Me.VatCode.Width = 110
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle3
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        '
        'pnlClientControls
        '
        Me.pnlClientControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlClientControls.Controls.Add(Me.btnClientDelete)
        Me.pnlClientControls.Controls.Add(Me.btnClientView)
        Me.pnlClientControls.Controls.Add(Me.btnClientEdit)
        Me.pnlClientControls.Controls.Add(Me.btnClientAdd)
        Me.pnlClientControls.Location = New System.Drawing.Point(79, 443)
        Me.pnlClientControls.Name = "pnlClientControls"
        Me.pnlClientControls.Size = New System.Drawing.Size(368, 23)
        Me.pnlClientControls.TabIndex = 15
        Me.pnlClientControls.Visible = False
        '
        'btnClientDelete
        '
        Me.btnClientDelete.Location = New System.Drawing.Point(291, 0)
        Me.btnClientDelete.Name = "btnClientDelete"
        Me.btnClientDelete.Size = New System.Drawing.Size(66, 23)
        Me.btnClientDelete.TabIndex = 3
        Me.btnClientDelete.Text = "Delete"
        Me.btnClientDelete.UseVisualStyleBackColor = True
        '
        'btnClientView
        '
        Me.btnClientView.Location = New System.Drawing.Point(207, 0)
        Me.btnClientView.Name = "btnClientView"
        Me.btnClientView.Size = New System.Drawing.Size(66, 23)
        Me.btnClientView.TabIndex = 2
        Me.btnClientView.Text = "View"
        Me.btnClientView.UseVisualStyleBackColor = True
        '
        'btnClientEdit
        '
        Me.btnClientEdit.Location = New System.Drawing.Point(122, 0)
        Me.btnClientEdit.Name = "btnClientEdit"
        Me.btnClientEdit.Size = New System.Drawing.Size(66, 23)
        Me.btnClientEdit.TabIndex = 1
        Me.btnClientEdit.Text = "Edit"
        Me.btnClientEdit.UseVisualStyleBackColor = True
        '
        'btnClientAdd
        '
        Me.btnClientAdd.Location = New System.Drawing.Point(41, 0)
        Me.btnClientAdd.Name = "btnClientAdd"
        Me.btnClientAdd.Size = New System.Drawing.Size(66, 23)
        Me.btnClientAdd.TabIndex = 0
        Me.btnClientAdd.Text = "Add"
        Me.btnClientAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Vat Codes"
        '
        'grdVatCodes
        '
        Me.grdVatCodes.AllowUserToAddRows = False
        Me.grdVatCodes.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdVatCodes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdVatCodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdVatCodes.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdVatCodes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdVatCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdVatCodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.RateDataGridViewTextBoxColumn})
        Me.grdVatCodes.DataSource = Me.VATRATESBindingSource
        Me.grdVatCodes.Location = New System.Drawing.Point(13, 23)
        Me.grdVatCodes.Name = "grdVatCodes"
        Me.grdVatCodes.ReadOnly = True
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        Me.grdVatCodes.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grdVatCodes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdVatCodes.Size = New System.Drawing.Size(434, 386)
        Me.grdVatCodes.TabIndex = 13
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RateDataGridViewTextBoxColumn
        '
        Me.RateDataGridViewTextBoxColumn.DataPropertyName = "Rate"
        Me.RateDataGridViewTextBoxColumn.HeaderText = "Rate"
        Me.RateDataGridViewTextBoxColumn.Name = "RateDataGridViewTextBoxColumn"
        Me.RateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VATRATESBindingSource
        '
        Me.VATRATESBindingSource.DataMember = "VATRATES"
        Me.VATRATESBindingSource.DataSource = Me.VatDataSet11
        '
        'VatDataSet11
        '
        Me.VatDataSet11.DataSetName = "VatDataSet11"
        Me.VatDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtVatCodeSplit
        '
        Me.txtVatCodeSplit.Location = New System.Drawing.Point(257, 4)
        Me.txtVatCodeSplit.Name = "txtVatCodeSplit"
        Me.txtVatCodeSplit.Size = New System.Drawing.Size(100, 20)
        Me.txtVatCodeSplit.TabIndex = 1
        Me.txtVatCodeSplit.Visible = False
        '
        'txtAmountSplit
        '
        Me.txtAmountSplit.Location = New System.Drawing.Point(390, 4)
        Me.txtAmountSplit.Name = "txtAmountSplit"
        Me.txtAmountSplit.Size = New System.Drawing.Size(100, 20)
        Me.txtAmountSplit.TabIndex = 2
        Me.txtAmountSplit.Visible = False
        '
        'VATRATESTableAdapter
        '
        Me.VATRATESTableAdapter.ClearBeforeFill = True
        '
        'frmVatSplit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 545)
        Me.Controls.Add(Me.txtAmountSplit)
        Me.Controls.Add(Me.txtVatCodeSplit)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmVatSplit"
        Me.Text = "Vat Code Split"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grdSplitVat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClientControls.ResumeLayout(False)
        CType(Me.grdVatCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VATRATESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents curChecksumTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalHeading As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents grdSplitVat As System.Windows.Forms.DataGridView
    Friend WithEvents pnlClientControls As System.Windows.Forms.Panel
    Friend WithEvents btnClientDelete As System.Windows.Forms.Button
    Friend WithEvents btnClientView As System.Windows.Forms.Button
    Friend WithEvents btnClientEdit As System.Windows.Forms.Button
    Friend WithEvents btnClientAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdVatCodes As System.Windows.Forms.DataGridView
    Friend WithEvents VatCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtVatCodeSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtAmountSplit As System.Windows.Forms.TextBox
    Friend WithEvents VatDataSet11 As RalriTec.VatDataSet11
    Friend WithEvents VATRATESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VATRATESTableAdapter As RalriTec.VatDataSet11TableAdapters.VATRATESTableAdapter
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
