<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatter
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.MATTERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MatterDataSet1 = New RalriTec.MatterDataSet1()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.MATTERSTableAdapter = New RalriTec.MatterDataSet1TableAdapters.MATTERSTableAdapter()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlSplit = New System.Windows.Forms.Panel()
        Me.curTotalSplitAmount = New RalriTec.ctlCurrencyBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.curUnAllocated = New RalriTec.ctlCurrencyBox()
        Me.curTotal = New RalriTec.ctlCurrencyBox()
        Me.lblTotalHeading = New System.Windows.Forms.Label()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.grdSplitClientMatter = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CtlFind1 = New RalriTec.ctlFind()
        Me.grdMatter = New System.Windows.Forms.DataGridView()
        Me.OurRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YourRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtClientSplit = New System.Windows.Forms.TextBox()
        Me.txtMatterSplit = New System.Windows.Forms.TextBox()
        Me.txtAmountSplit = New System.Windows.Forms.TextBox()
        CType(Me.MATTERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatterDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlSplit.SuspendLayout()
        CType(Me.grdSplitClientMatter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.grdMatter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(909, 420)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 15
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'MATTERSBindingSource
        '
        Me.MATTERSBindingSource.DataMember = "MATTERS"
        Me.MATTERSBindingSource.DataSource = Me.MatterDataSet1
        '
        'MatterDataSet1
        '
        Me.MatterDataSet1.DataSetName = "MatterDataSet1"
        Me.MatterDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(818, 420)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 16
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'MATTERSTableAdapter
        '
        Me.MATTERSTableAdapter.ClearBeforeFill = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSplit)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(8, 4)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(999, 414)
        Me.FlowLayoutPanel1.TabIndex = 38
        '
        'pnlSplit
        '
        Me.pnlSplit.Controls.Add(Me.curTotalSplitAmount)
        Me.pnlSplit.Controls.Add(Me.Label4)
        Me.pnlSplit.Controls.Add(Me.Label6)
        Me.pnlSplit.Controls.Add(Me.curUnAllocated)
        Me.pnlSplit.Controls.Add(Me.curTotal)
        Me.pnlSplit.Controls.Add(Me.lblTotalHeading)
        Me.pnlSplit.Controls.Add(Me.btnAccept)
        Me.pnlSplit.Controls.Add(Me.grdSplitClientMatter)
        Me.pnlSplit.Location = New System.Drawing.Point(3, 3)
        Me.pnlSplit.Name = "pnlSplit"
        Me.pnlSplit.Size = New System.Drawing.Size(313, 401)
        Me.pnlSplit.TabIndex = 0
        Me.pnlSplit.Visible = False
        '
        'curTotalSplitAmount
        '
        Me.curTotalSplitAmount.bNudgeFix = False
        Me.curTotalSplitAmount.IsReadOnly = True
        Me.curTotalSplitAmount.Location = New System.Drawing.Point(105, 370)
        Me.curTotalSplitAmount.Name = "curTotalSplitAmount"
        Me.curTotalSplitAmount.ShowForeignCurr = False
        Me.curTotalSplitAmount.Size = New System.Drawing.Size(100, 20)
        Me.curTotalSplitAmount.TabIndex = 26
        Me.curTotalSplitAmount.Value = 0R
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 370)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Split Total:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 347)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 17)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "UnAllocated"
        '
        'curUnAllocated
        '
        Me.curUnAllocated.bNudgeFix = False
        Me.curUnAllocated.IsReadOnly = True
        Me.curUnAllocated.Location = New System.Drawing.Point(105, 346)
        Me.curUnAllocated.Name = "curUnAllocated"
        Me.curUnAllocated.ShowForeignCurr = False
        Me.curUnAllocated.Size = New System.Drawing.Size(100, 20)
        Me.curUnAllocated.TabIndex = 23
        Me.curUnAllocated.Value = 0R
        '
        'curTotal
        '
        Me.curTotal.bNudgeFix = False
        Me.curTotal.IsReadOnly = True
        Me.curTotal.Location = New System.Drawing.Point(105, 323)
        Me.curTotal.Name = "curTotal"
        Me.curTotal.ShowForeignCurr = False
        Me.curTotal.Size = New System.Drawing.Size(100, 20)
        Me.curTotal.TabIndex = 22
        Me.curTotal.Value = 0R
        '
        'lblTotalHeading
        '
        Me.lblTotalHeading.AutoSize = True
        Me.lblTotalHeading.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeading.Location = New System.Drawing.Point(8, 323)
        Me.lblTotalHeading.Name = "lblTotalHeading"
        Me.lblTotalHeading.Size = New System.Drawing.Size(71, 17)
        Me.lblTotalHeading.TabIndex = 21
        Me.lblTotalHeading.Text = "Allocated"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(235, 366)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(66, 25)
        Me.btnAccept.TabIndex = 20
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'grdSplitClientMatter
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdSplitClientMatter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitClientMatter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdSplitClientMatter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdSplitClientMatter.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdSplitClientMatter.Location = New System.Drawing.Point(12, 34)
        Me.grdSplitClientMatter.Name = "grdSplitClientMatter"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSplitClientMatter.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Silver
        Me.grdSplitClientMatter.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grdSplitClientMatter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdSplitClientMatter.Size = New System.Drawing.Size(289, 273)
        Me.grdSplitClientMatter.TabIndex = 19
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.CtlFind1)
        Me.Panel2.Controls.Add(Me.grdMatter)
        Me.Panel2.Location = New System.Drawing.Point(322, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(666, 401)
        Me.Panel2.TabIndex = 1
        '
        'CtlFind1
        '
        Me.CtlFind1.DefaultField = "OurRef"
        Me.CtlFind1.Grid = Me.grdMatter
        Me.CtlFind1.Location = New System.Drawing.Point(12, 3)
        Me.CtlFind1.Name = "CtlFind1"
        Me.CtlFind1.Size = New System.Drawing.Size(418, 25)
        Me.CtlFind1.TabIndex = 39
        '
        'grdMatter
        '
        Me.grdMatter.AllowUserToAddRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdMatter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grdMatter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMatter.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMatter.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grdMatter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMatter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OurRefDataGridViewTextBoxColumn, Me.AccountNo, Me.MatterNo, Me.DescriptionDataGridViewTextBoxColumn, Me.YourRefDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.SubTypeDataGridViewTextBoxColumn, Me.StaffDataGridViewTextBoxColumn})
        Me.grdMatter.DataSource = Me.MATTERSBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdMatter.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdMatter.Location = New System.Drawing.Point(12, 34)
        Me.grdMatter.Name = "grdMatter"
        Me.grdMatter.ReadOnly = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        Me.grdMatter.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grdMatter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMatter.Size = New System.Drawing.Size(641, 357)
        Me.grdMatter.TabIndex = 38
        '
        'OurRefDataGridViewTextBoxColumn
        '
        Me.OurRefDataGridViewTextBoxColumn.DataPropertyName = "OurRef"
        Me.OurRefDataGridViewTextBoxColumn.HeaderText = "OurRef"
        Me.OurRefDataGridViewTextBoxColumn.Name = "OurRefDataGridViewTextBoxColumn"
        Me.OurRefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccountNo
        '
        Me.AccountNo.DataPropertyName = "AccountNo"
        Me.AccountNo.HeaderText = "AccountNo"
        Me.AccountNo.Name = "AccountNo"
        Me.AccountNo.ReadOnly = True
        '
        'MatterNo
        '
        Me.MatterNo.DataPropertyName = "MatterNo"
        Me.MatterNo.HeaderText = "MatterNo"
        Me.MatterNo.Name = "MatterNo"
        Me.MatterNo.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YourRefDataGridViewTextBoxColumn
        '
        Me.YourRefDataGridViewTextBoxColumn.DataPropertyName = "YourRef"
        Me.YourRefDataGridViewTextBoxColumn.HeaderText = "YourRef"
        Me.YourRefDataGridViewTextBoxColumn.Name = "YourRefDataGridViewTextBoxColumn"
        Me.YourRefDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubTypeDataGridViewTextBoxColumn
        '
        Me.SubTypeDataGridViewTextBoxColumn.DataPropertyName = "SubType"
        Me.SubTypeDataGridViewTextBoxColumn.HeaderText = "SubType"
        Me.SubTypeDataGridViewTextBoxColumn.Name = "SubTypeDataGridViewTextBoxColumn"
        Me.SubTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StaffDataGridViewTextBoxColumn
        '
        Me.StaffDataGridViewTextBoxColumn.DataPropertyName = "Staff"
        Me.StaffDataGridViewTextBoxColumn.HeaderText = "Staff"
        Me.StaffDataGridViewTextBoxColumn.Name = "StaffDataGridViewTextBoxColumn"
        Me.StaffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'txtClientSplit
        '
        Me.txtClientSplit.Location = New System.Drawing.Point(8, 432)
        Me.txtClientSplit.Name = "txtClientSplit"
        Me.txtClientSplit.Size = New System.Drawing.Size(190, 20)
        Me.txtClientSplit.TabIndex = 39
        Me.txtClientSplit.Visible = False
        '
        'txtMatterSplit
        '
        Me.txtMatterSplit.Location = New System.Drawing.Point(8, 455)
        Me.txtMatterSplit.Name = "txtMatterSplit"
        Me.txtMatterSplit.Size = New System.Drawing.Size(190, 20)
        Me.txtMatterSplit.TabIndex = 40
        Me.txtMatterSplit.Visible = False
        '
        'txtAmountSplit
        '
        Me.txtAmountSplit.Location = New System.Drawing.Point(204, 432)
        Me.txtAmountSplit.Name = "txtAmountSplit"
        Me.txtAmountSplit.Size = New System.Drawing.Size(179, 20)
        Me.txtAmountSplit.TabIndex = 41
        Me.txtAmountSplit.Visible = False
        '
        'frmMatter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 449)
        Me.Controls.Add(Me.txtAmountSplit)
        Me.Controls.Add(Me.txtMatterSplit)
        Me.Controls.Add(Me.txtClientSplit)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmMatter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of matters"
        CType(Me.MATTERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatterDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.pnlSplit.ResumeLayout(False)
        Me.pnlSplit.PerformLayout()
        CType(Me.grdSplitClientMatter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.grdMatter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents MatterDataSet1 As RalriTec.MatterDataSet1
    Friend WithEvents MATTERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATTERSTableAdapter As RalriTec.MatterDataSet1TableAdapters.MATTERSTableAdapter
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlSplit As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CtlFind1 As RalriTec.ctlFind
    Friend WithEvents grdMatter As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents curUnAllocated As RalriTec.ctlCurrencyBox
    Friend WithEvents curTotal As RalriTec.ctlCurrencyBox
    Friend WithEvents lblTotalHeading As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents grdSplitClientMatter As System.Windows.Forms.DataGridView
    Friend WithEvents txtClientSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtMatterSplit As System.Windows.Forms.TextBox
    Friend WithEvents txtAmountSplit As System.Windows.Forms.TextBox
    Friend WithEvents curTotalSplitAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OurRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YourRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
