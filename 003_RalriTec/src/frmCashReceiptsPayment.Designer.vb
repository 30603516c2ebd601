<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceiptsPayment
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
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdCashReceiptsPayment = New System.Windows.Forms.DataGridView()
        Me.dteNToDate = New RalriTec.datebox()
        Me.dteNFromDate = New RalriTec.datebox()
        Me.lblToDateCaption = New System.Windows.Forms.Label()
        Me.lblFromDateCaption = New System.Windows.Forms.Label()
        Me.radCreditNotes = New System.Windows.Forms.RadioButton()
        Me.radDiscounts = New System.Windows.Forms.RadioButton()
        Me.radCashReceipts = New System.Windows.Forms.RadioButton()
        Me.ACCNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATTERNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVNO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATE1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALLOCATED = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAllocate = New System.Windows.Forms.Button()
        Me.btnDeAllocate = New System.Windows.Forms.Button()
        Me.chkShowAllocated = New System.Windows.Forms.CheckBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.CtlPermissions1 = New RalriTec.ctlPermissions()
        CType(Me.grdCashReceiptsPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(937, 544)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 39
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grdCashReceiptsPayment
        '
        Me.grdCashReceiptsPayment.AllowUserToAddRows = False
        Me.grdCashReceiptsPayment.AllowUserToDeleteRows = False
        Me.grdCashReceiptsPayment.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdCashReceiptsPayment.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdCashReceiptsPayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCashReceiptsPayment.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCashReceiptsPayment.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdCashReceiptsPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCashReceiptsPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.INVNO, Me.ACCNO, Me.MATTERNO, Me.DATE1, Me.TotalAmount, Me.ALLOCATED})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCashReceiptsPayment.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdCashReceiptsPayment.Location = New System.Drawing.Point(22, 43)
        Me.grdCashReceiptsPayment.MultiSelect = False
        Me.grdCashReceiptsPayment.Name = "grdCashReceiptsPayment"
        Me.grdCashReceiptsPayment.ReadOnly = True
        Me.grdCashReceiptsPayment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCashReceiptsPayment.Size = New System.Drawing.Size(990, 481)
        Me.grdCashReceiptsPayment.TabIndex = 34
        '
        'dteNToDate
        '
        Me.dteNToDate.bValidateRange = False
        Me.dteNToDate.DateValue = New Date(2050, 1, 1, 0, 0, 0, 0)
        Me.dteNToDate.HighNull = True
        Me.dteNToDate.InitToNull = True
        Me.dteNToDate.IsNullValue = True
        Me.dteNToDate.Location = New System.Drawing.Point(256, 12)
        Me.dteNToDate.Name = "dteNToDate"
        Me.dteNToDate.Size = New System.Drawing.Size(130, 28)
        Me.dteNToDate.TabIndex = 89
        '
        'dteNFromDate
        '
        Me.dteNFromDate.bValidateRange = False
        Me.dteNFromDate.DateValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dteNFromDate.HighNull = False
        Me.dteNFromDate.InitToNull = True
        Me.dteNFromDate.IsNullValue = True
        Me.dteNFromDate.Location = New System.Drawing.Point(81, 12)
        Me.dteNFromDate.Name = "dteNFromDate"
        Me.dteNFromDate.Size = New System.Drawing.Size(130, 28)
        Me.dteNFromDate.TabIndex = 88
        '
        'lblToDateCaption
        '
        Me.lblToDateCaption.AutoSize = True
        Me.lblToDateCaption.Location = New System.Drawing.Point(210, 16)
        Me.lblToDateCaption.Name = "lblToDateCaption"
        Me.lblToDateCaption.Size = New System.Drawing.Size(44, 13)
        Me.lblToDateCaption.TabIndex = 84
        Me.lblToDateCaption.Text = "To date"
        '
        'lblFromDateCaption
        '
        Me.lblFromDateCaption.AutoSize = True
        Me.lblFromDateCaption.Location = New System.Drawing.Point(22, 16)
        Me.lblFromDateCaption.Name = "lblFromDateCaption"
        Me.lblFromDateCaption.Size = New System.Drawing.Size(54, 13)
        Me.lblFromDateCaption.TabIndex = 83
        Me.lblFromDateCaption.Text = "From date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(391, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 41
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'radCreditNotes
        '
        Me.radCreditNotes.AutoSize = True
        Me.radCreditNotes.Location = New System.Drawing.Point(480, 16)
        Me.radCreditNotes.Name = "radCreditNotes"
        Me.radCreditNotes.Size = New System.Drawing.Size(88, 17)
        Me.radCreditNotes.TabIndex = 5
        Me.radCreditNotes.TabStop = True
        Me.radCreditNotes.Text = "Allocate Credit Notes"
        Me.radCreditNotes.UseVisualStyleBackColor = True
        '
        'radDiscounts
        '
        Me.radDiscounts.AutoSize = True
        Me.radDiscounts.Location = New System.Drawing.Point(610, 16)
        Me.radDiscounts.Name = "radDiscounts"
        Me.radDiscounts.Size = New System.Drawing.Size(88, 17)
        Me.radDiscounts.TabIndex = 5
        Me.radDiscounts.TabStop = True
        Me.radDiscounts.Text = "Allocate Discounts"
        Me.radDiscounts.UseVisualStyleBackColor = True
        '
        'radCashReceipts
        '
        Me.radCashReceipts.AutoSize = True
        Me.radCashReceipts.Location = New System.Drawing.Point(730, 16)
        Me.radCashReceipts.Name = "radCashReceipts"
        Me.radCashReceipts.Size = New System.Drawing.Size(88, 17)
        Me.radCashReceipts.TabIndex = 5
        Me.radCashReceipts.TabStop = True
        Me.radCashReceipts.Text = "Allocate Cash Receipts"
        Me.radCashReceipts.UseVisualStyleBackColor = True
        '
        'chkShowAllocated
        '
        Me.chkShowAllocated.AutoSize = True
        Me.chkShowAllocated.Location = New System.Drawing.Point(890, 16)
        Me.chkShowAllocated.Name = "chkShowAllocated"
        Me.chkShowAllocated.Size = New System.Drawing.Size(181, 17)
        Me.chkShowAllocated.TabIndex = 91
        Me.chkShowAllocated.Text = "Show Allocated Items"
        Me.chkShowAllocated.UseVisualStyleBackColor = True
        '
        'ACCNO
        '
        Me.ACCNO.DataPropertyName = "CLIENT"
        Me.ACCNO.HeaderText = "ACC NO"
        Me.ACCNO.Name = "ACCNO"
        Me.ACCNO.ReadOnly = True
        '
        'MATTERNO
        '
        Me.MATTERNO.DataPropertyName = "MATTER"
        Me.MATTERNO.HeaderText = "MATTER NO"
        Me.MATTERNO.Name = "MATTERNO"
        Me.MATTERNO.ReadOnly = True
        Me.MATTERNO.Width = 120
        '
        'DATE1
        '
        Me.DATE1.DataPropertyName = "TRANSDATE"
        Me.DATE1.HeaderText = "Date"
        Me.DATE1.Name = "DATE1"
        Me.DATE1.ReadOnly = True
        '
        'INVNO
        '
        Me.INVNO.DataPropertyName = "INVOICENO"
        Me.INVNO.HeaderText = "NUMBER"
        Me.INVNO.Name = "INVNO"
        Me.INVNO.ReadOnly = True
        '
        'TotalAmount
        '
        Me.TotalAmount.DataPropertyName = "TotalAmount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.TotalAmount.DefaultCellStyle = DataGridViewCellStyle4
        Me.TotalAmount.HeaderText = "TotalAmount"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.ReadOnly = True
        Me.TotalAmount.Width = 120
        '
        'ALLOCATED
        '
        Me.ALLOCATED.DataPropertyName = "Allocated"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.ALLOCATED.DefaultCellStyle = DataGridViewCellStyle5
        Me.ALLOCATED.HeaderText = "Allocated"
        Me.ALLOCATED.Name = "Allocated"
        Me.ALLOCATED.ReadOnly = True
        '
        'ALLOCATED
        '
        Me.ALLOCATED.DataPropertyName = "ALLOCATED"
        Me.ALLOCATED.HeaderText = "Allocated"
        Me.ALLOCATED.Name = "ALLOCATED"
        Me.ALLOCATED.ReadOnly = True
        '
        'btnAllocate
        '
        Me.btnAllocate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAllocate.Location = New System.Drawing.Point(22, 544)
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(75, 23)
        Me.btnAllocate.TabIndex = 41
        Me.btnAllocate.Text = "Allocate"
        Me.btnAllocate.UseVisualStyleBackColor = True
        '
        'btnDeAllocate
        '
        Me.btnDeAllocate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeAllocate.Location = New System.Drawing.Point(112, 544)
        Me.btnDeAllocate.Name = "btnDeAllocate"
        Me.btnDeAllocate.Size = New System.Drawing.Size(75, 23)
        Me.btnDeAllocate.TabIndex = 90
        Me.btnDeAllocate.Text = "DeAllocate"
        Me.btnDeAllocate.UseVisualStyleBackColor = True
        '
        'CtlPermissions1
        '
        Me.CtlPermissions1.Location = New System.Drawing.Point(662, 544)
        Me.CtlPermissions1.Name = "CtlPermissions1"
        Me.CtlPermissions1.Size = New System.Drawing.Size(40, 36)
        Me.CtlPermissions1.TabIndex = 42
        '
        'frmCashReceiptsPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1034, 586)
        Me.Controls.Add(Me.grdCashReceiptsPayment)
        Me.Controls.Add(Me.CtlPermissions1)
        Me.Controls.Add(Me.dteNToDate)
        Me.Controls.Add(Me.dteNFromDate)
        Me.Controls.Add(Me.lblToDateCaption)
        Me.Controls.Add(Me.lblFromDateCaption)
        Me.Controls.Add(Me.radCreditNotes)
        Me.Controls.Add(Me.radDiscounts)
        Me.Controls.Add(Me.radCashReceipts)
        Me.Controls.Add(Me.btnAllocate)
        Me.Controls.Add(Me.btnDeAllocate)
        Me.Controls.Add(Me.chkShowAllocated)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnClose)
        Me.KeyPreview = True
        Me.Name = "frmCashReceiptsPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Item to Allocate"
        CType(Me.grdCashReceiptsPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdCashReceiptsPayment As System.Windows.Forms.DataGridView
    Friend WithEvents dteNToDate As RalriTec.datebox
    Friend WithEvents dteNFromDate As RalriTec.datebox
    Friend WithEvents lblToDateCaption As System.Windows.Forms.Label
    Friend WithEvents lblFromDateCaption As System.Windows.Forms.Label
    Friend WithEvents radCreditNotes As System.Windows.Forms.RadioButton
    Friend WithEvents radDiscounts As System.Windows.Forms.RadioButton
    Friend WithEvents radCashReceipts As System.Windows.Forms.RadioButton
    Friend WithEvents btnAllocate As System.Windows.Forms.Button
    Friend WithEvents btnDeAllocate As System.Windows.Forms.Button
    Friend WithEvents chkShowAllocated As System.Windows.Forms.CheckBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents CtlPermissions1 As RalriTec.ctlPermissions
    Friend WithEvents ACCNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MATTERNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVNO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATE1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ALLOCATED As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
