<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatterAllocations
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.txtMatter = New System.Windows.Forms.TextBox()
        Me.grdAllocations = New System.Windows.Forms.DataGridView()
        Me.Number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrAllocated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrAmountToAlloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CrTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CrAllocated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CrAmountToAlloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDrTotAlloc = New System.Windows.Forms.TextBox()
        Me.txtCrTotAlloc = New System.Windows.Forms.TextBox()
        Me.btnResetAllocations = New System.Windows.Forms.Button()
        CType(Me.grdAllocations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Client Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(222, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Matter:"
        '
        'txtClient
        '
        Me.txtClient.Location = New System.Drawing.Point(82, 19)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.Size = New System.Drawing.Size(100, 20)
        Me.txtClient.TabIndex = 0
        '
        'txtMatter
        '
        Me.txtMatter.Location = New System.Drawing.Point(268, 19)
        Me.txtMatter.Name = "txtMatter"
        Me.txtMatter.ReadOnly = True
        Me.txtMatter.Size = New System.Drawing.Size(100, 20)
        Me.txtMatter.TabIndex = 1
        '
        'grdAllocations
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdAllocations.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdAllocations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAllocations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAllocations.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Number, Me.sName, Me.DrTotal, Me.DrAllocated, Me.DrAmountToAlloc, Me.CrTotal, Me.CrAllocated, Me.CrAmountToAlloc})
        Me.grdAllocations.Location = New System.Drawing.Point(15, 84)
        Me.grdAllocations.Name = "grdAllocations"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdAllocations.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.grdAllocations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdAllocations.Size = New System.Drawing.Size(920, 269)
        Me.grdAllocations.TabIndex = 4
        '
        'Number
        '
        Me.Number.DataPropertyName = "lID"
        Me.Number.HeaderText = "Number"
        Me.Number.Name = "Number"
        Me.Number.Visible = False
        '
        'sName
        '
        Me.sName.DataPropertyName = "sName"
        Me.sName.HeaderText = "Name"
        Me.sName.Name = "sName"
        Me.sName.Width = 250
        '
        'DrTotal
        '
        Me.DrTotal.DataPropertyName = "sDrTotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DrTotal.DefaultCellStyle = DataGridViewCellStyle4
        Me.DrTotal.HeaderText = "Total"
        Me.DrTotal.Name = "DrTotal"
        '
        'DrAllocated
        '
        Me.DrAllocated.DataPropertyName = "sDrAllocated"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        Me.DrAllocated.DefaultCellStyle = DataGridViewCellStyle5
        Me.DrAllocated.HeaderText = "Allocated"
        Me.DrAllocated.Name = "DrAllocated"
        '
        'DrAmountToAlloc
        '
        Me.DrAmountToAlloc.DataPropertyName = "sDrAmountToAlloc"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        Me.DrAmountToAlloc.DefaultCellStyle = DataGridViewCellStyle6
        Me.DrAmountToAlloc.HeaderText = "Amount To Alloc"
        Me.DrAmountToAlloc.Name = "DrAmountToAlloc"
        '
        'CrTotal
        '
        Me.CrTotal.DataPropertyName = "sCrTotal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        Me.CrTotal.DefaultCellStyle = DataGridViewCellStyle7
        Me.CrTotal.HeaderText = "Total"
        Me.CrTotal.Name = "CrTotal"
        '
        'CrAllocated
        '
        Me.CrAllocated.DataPropertyName = "sCrAllocated"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        Me.CrAllocated.DefaultCellStyle = DataGridViewCellStyle8
        Me.CrAllocated.HeaderText = "Allocated"
        Me.CrAllocated.Name = "CrAllocated"
        '
        'CrAmountToAlloc
        '
        Me.CrAmountToAlloc.DataPropertyName = "sCrAmountToAlloc"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        Me.CrAmountToAlloc.DefaultCellStyle = DataGridViewCellStyle2
        Me.CrAmountToAlloc.HeaderText = "Amount To Alloc"
        Me.CrAmountToAlloc.Name = "CrAmountToAlloc"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(858, 414)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(774, 414)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(570, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 22)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Dr"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(305, 55)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(299, 29)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(606, 55)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(301, 29)
        Me.TextBox2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(873, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 22)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Cr"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDrTotAlloc
        '
        Me.txtDrTotAlloc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDrTotAlloc.Location = New System.Drawing.Point(506, 352)
        Me.txtDrTotAlloc.Name = "txtDrTotAlloc"
        Me.txtDrTotAlloc.Size = New System.Drawing.Size(100, 21)
        Me.txtDrTotAlloc.TabIndex = 5
        Me.txtDrTotAlloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCrTotAlloc
        '
        Me.txtCrTotAlloc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrTotAlloc.Location = New System.Drawing.Point(807, 352)
        Me.txtCrTotAlloc.Name = "txtCrTotAlloc"
        Me.txtCrTotAlloc.Size = New System.Drawing.Size(100, 21)
        Me.txtCrTotAlloc.TabIndex = 6
        Me.txtCrTotAlloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnResetAllocations
        '
        Me.btnResetAllocations.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnResetAllocations.Location = New System.Drawing.Point(15, 414)
        Me.btnResetAllocations.Name = "btnResetAllocations"
        Me.btnResetAllocations.Size = New System.Drawing.Size(75, 23)
        Me.btnResetAllocations.TabIndex = 7
        Me.btnResetAllocations.Text = "Reset Allocations"
        Me.btnResetAllocations.UseVisualStyleBackColor = True
        '
        'frmMatterAllocations
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(950, 442)
        Me.Controls.Add(Me.btnResetAllocations)
        Me.Controls.Add(Me.txtCrTotAlloc)
        Me.Controls.Add(Me.txtDrTotAlloc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grdAllocations)
        Me.Controls.Add(Me.txtMatter)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "frmMatterAllocations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Allocate Invoice Items"
        CType(Me.grdAllocations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents txtMatter As System.Windows.Forms.TextBox
    Friend WithEvents grdAllocations As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrAllocated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrAmountToAlloc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CrTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CrAllocated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CrAmountToAlloc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDrTotAlloc As System.Windows.Forms.TextBox
    Friend WithEvents txtCrTotAlloc As System.Windows.Forms.TextBox
    Friend WithEvents btnResetAllocations As System.Windows.Forms.Button
End Class
