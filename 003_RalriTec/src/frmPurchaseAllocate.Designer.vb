<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseAllocate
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
        Me.lblPayment = New System.Windows.Forms.Label()
        Me.lblAvailable = New System.Windows.Forms.Label()
        Me.grdInvoices = New System.Windows.Forms.DataGridView()
        Me.lblAllocated = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.colInvNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colOutstanding = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAllocate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPayment
        '
        Me.lblPayment.AutoSize = True
        Me.lblPayment.Location = New System.Drawing.Point(12, 15)
        Me.lblPayment.Name = "lblPayment"
        Me.lblPayment.Size = New System.Drawing.Size(500, 13)
        Me.lblPayment.TabIndex = 0
        Me.lblPayment.Text = "Payment"
        '
        'lblAvailable
        '
        Me.lblAvailable.AutoSize = True
        Me.lblAvailable.Location = New System.Drawing.Point(12, 35)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(500, 13)
        Me.lblAvailable.TabIndex = 1
        Me.lblAvailable.Text = "Available"
        '
        'grdInvoices
        '
        Me.grdInvoices.AllowUserToAddRows = False
        Me.grdInvoices.AllowUserToDeleteRows = False
        Me.grdInvoices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdInvoices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colInvNo, Me.colRefNo, Me.colDetail, Me.colOutstanding, Me.colAllocate})
        Me.grdInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdInvoices.Location = New System.Drawing.Point(12, 60)
        Me.grdInvoices.Name = "grdInvoices"
        Me.grdInvoices.Size = New System.Drawing.Size(536, 240)
        Me.grdInvoices.TabIndex = 2
        '
        'lblAllocated
        '
        Me.lblAllocated.AutoSize = True
        Me.lblAllocated.Location = New System.Drawing.Point(12, 310)
        Me.lblAllocated.Name = "lblAllocated"
        Me.lblAllocated.Size = New System.Drawing.Size(300, 13)
        Me.lblAllocated.TabIndex = 3
        Me.lblAllocated.Text = "Allocated 0.00"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(380, 340)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(470, 340)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'colInvNo
        '
        Me.colInvNo.HeaderText = "Invoice"
        Me.colInvNo.Name = "colInvNo"
        Me.colInvNo.ReadOnly = True
        Me.colInvNo.Width = 60
        '
        'colRefNo
        '
        Me.colRefNo.HeaderText = "Ref"
        Me.colRefNo.Name = "colRefNo"
        Me.colRefNo.ReadOnly = True
        Me.colRefNo.Width = 80
        '
        'colDetail
        '
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.ReadOnly = True
        Me.colDetail.Width = 180
        '
        'colOutstanding
        '
        Me.colOutstanding.HeaderText = "Outstanding"
        Me.colOutstanding.Name = "colOutstanding"
        Me.colOutstanding.ReadOnly = True
        Me.colOutstanding.Width = 90
        '
        'colAllocate
        '
        Me.colAllocate.HeaderText = "Allocate"
        Me.colAllocate.Name = "colAllocate"
        Me.colAllocate.Width = 90
        '
        'frmPurchaseAllocate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(560, 380)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblAllocated)
        Me.Controls.Add(Me.grdInvoices)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.lblPayment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPurchaseAllocate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Allocate Payment"
        CType(Me.grdInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPayment As System.Windows.Forms.Label
    Friend WithEvents lblAvailable As System.Windows.Forms.Label
    Friend WithEvents grdInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents lblAllocated As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents colInvNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colOutstanding As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAllocate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
