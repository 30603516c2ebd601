<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJournalAdd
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
        Me.lblTrans = New System.Windows.Forms.Label()
        Me.dteTrans = New System.Windows.Forms.DateTimePicker()
        Me.grdEntries = New System.Windows.Forms.DataGridView()
        Me.lblTotals = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.colCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTrans
        '
        Me.lblTrans.AutoSize = True
        Me.lblTrans.Location = New System.Drawing.Point(12, 19)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(110, 13)
        Me.lblTrans.TabIndex = 0
        Me.lblTrans.Text = "Date"
        '
        'dteTrans
        '
        Me.dteTrans.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteTrans.Location = New System.Drawing.Point(130, 15)
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Size = New System.Drawing.Size(110, 20)
        Me.dteTrans.TabIndex = 1
        '
        'grdEntries
        '
        Me.grdEntries.AllowUserToAddRows = True
        Me.grdEntries.AllowUserToDeleteRows = True
        Me.grdEntries.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdEntries.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCode, Me.colDetail, Me.colDebit, Me.colCredit})
        Me.grdEntries.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdEntries.Location = New System.Drawing.Point(12, 45)
        Me.grdEntries.Name = "grdEntries"
        Me.grdEntries.Size = New System.Drawing.Size(576, 240)
        Me.grdEntries.TabIndex = 2
        '
        'lblTotals
        '
        Me.lblTotals.AutoSize = True
        Me.lblTotals.Location = New System.Drawing.Point(12, 295)
        Me.lblTotals.Name = "lblTotals"
        Me.lblTotals.Size = New System.Drawing.Size(400, 13)
        Me.lblTotals.TabIndex = 3
        Me.lblTotals.Text = "Debits 0.00   Credits 0.00"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(420, 330)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(510, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'colCode
        '
        Me.colCode.HeaderText = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.Width = 60
        '
        'colDetail
        '
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.Width = 260
        '
        'colDebit
        '
        Me.colDebit.HeaderText = "Debit"
        Me.colDebit.Name = "colDebit"
        Me.colDebit.Width = 90
        '
        'colCredit
        '
        Me.colCredit.HeaderText = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.Width = 90
        '
        'frmJournalAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(600, 370)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTotals)
        Me.Controls.Add(Me.grdEntries)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJournalAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal"
        CType(Me.grdEntries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents grdEntries As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotals As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents colCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDebit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCredit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
