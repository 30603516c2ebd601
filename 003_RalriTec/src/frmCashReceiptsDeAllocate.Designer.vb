<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReceiptsDeAllocate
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
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.txtClientMatter = New System.Windows.Forms.TextBox()
        Me.lblReceiptNo = New System.Windows.Forms.Label()
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.grdInvoices = New System.Windows.Forms.DataGridView()
        Me.colNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTransDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colInvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAllocated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAmountToDeAllocate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 15)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(100, 13)
        Me.lblClientMatter.TabIndex = 0
        Me.lblClientMatter.Text = "Client/Matter"
        '
        'txtClientMatter
        '
        Me.txtClientMatter.ReadOnly = True
        Me.txtClientMatter.Location = New System.Drawing.Point(130, 12)
        Me.txtClientMatter.Name = "txtClientMatter"
        Me.txtClientMatter.Size = New System.Drawing.Size(150, 20)
        Me.txtClientMatter.TabIndex = 1
        '
        'lblReceiptNo
        '
        Me.lblReceiptNo.AutoSize = True
        Me.lblReceiptNo.Location = New System.Drawing.Point(300, 15)
        Me.lblReceiptNo.Name = "lblReceiptNo"
        Me.lblReceiptNo.Size = New System.Drawing.Size(100, 13)
        Me.lblReceiptNo.TabIndex = 2
        Me.lblReceiptNo.Text = "Item No"
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.ReadOnly = True
        Me.txtReceiptNo.Location = New System.Drawing.Point(360, 12)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.Size = New System.Drawing.Size(80, 20)
        Me.txtReceiptNo.TabIndex = 3
        '
        'grdInvoices
        '
        Me.grdInvoices.AllowUserToAddRows = False
        Me.grdInvoices.AllowUserToDeleteRows = False
        Me.grdInvoices.AutoGenerateColumns = False
        Me.grdInvoices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdInvoices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNumber, Me.colTransDate, Me.colInvoiceNo, Me.colTotalAmount, Me.colAllocated, Me.colAmountToDeAllocate})
        Me.grdInvoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdInvoices.RowHeadersVisible = False
        Me.grdInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdInvoices.MultiSelect = True
        Me.grdInvoices.ReadOnly = True
        Me.grdInvoices.Location = New System.Drawing.Point(12, 45)
        Me.grdInvoices.Name = "grdInvoices"
        Me.grdInvoices.Size = New System.Drawing.Size(800, 300)
        Me.grdInvoices.TabIndex = 4
        '
        'colNumber
        '
        Me.colNumber.DataPropertyName = "Number"
        Me.colNumber.HeaderText = "Number"
        Me.colNumber.Name = "colNumber"
        Me.colNumber.ReadOnly = True
        Me.colNumber.Width = 70
        '
        'colTransDate
        '
        Me.colTransDate.DataPropertyName = "TransDate"
        Me.colTransDate.HeaderText = "Date"
        Me.colTransDate.Name = "colTransDate"
        Me.colTransDate.ReadOnly = True
        Me.colTransDate.Width = 90
        '
        'colInvoiceNo
        '
        Me.colInvoiceNo.DataPropertyName = "InvoiceNo"
        Me.colInvoiceNo.HeaderText = "Ref"
        Me.colInvoiceNo.Name = "colInvoiceNo"
        Me.colInvoiceNo.ReadOnly = True
        Me.colInvoiceNo.Width = 100
        '
        'colTotalAmount
        '
        Me.colTotalAmount.DataPropertyName = "TotalAmount"
        Me.colTotalAmount.DefaultCellStyle.Format = "######0.00"
        Me.colTotalAmount.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colTotalAmount.HeaderText = "Total"
        Me.colTotalAmount.Name = "colTotalAmount"
        Me.colTotalAmount.ReadOnly = True
        Me.colTotalAmount.Width = 90
        '
        'colAllocated
        '
        Me.colAllocated.DataPropertyName = "Allocated"
        Me.colAllocated.DefaultCellStyle.Format = "######0.00"
        Me.colAllocated.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colAllocated.HeaderText = "Allocated"
        Me.colAllocated.Name = "colAllocated"
        Me.colAllocated.ReadOnly = True
        Me.colAllocated.Width = 90
        '
        'colAmountToDeAllocate
        '
        Me.colAmountToDeAllocate.DataPropertyName = "AmountToDeAllocate"
        Me.colAmountToDeAllocate.DefaultCellStyle.Format = "######0.00"
        Me.colAmountToDeAllocate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colAmountToDeAllocate.HeaderText = "De-Allocate"
        Me.colAmountToDeAllocate.Name = "colAmountToDeAllocate"
        Me.colAmountToDeAllocate.ReadOnly = True
        Me.colAmountToDeAllocate.Width = 100
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(647, 355)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "De-Allocate"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(737, 355)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCashReceiptsDeAllocate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(824, 390)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdInvoices)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.lblReceiptNo)
        Me.Controls.Add(Me.txtClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.KeyPreview = True
        Me.Name = "frmCashReceiptsDeAllocate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "De-Allocate"
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents txtClientMatter As System.Windows.Forms.TextBox
    Friend WithEvents lblReceiptNo As System.Windows.Forms.Label
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents grdInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents colNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTransDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAllocated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmountToDeAllocate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
