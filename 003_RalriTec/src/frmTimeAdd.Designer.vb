<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeAdd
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
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lupStaff = New RalriTec.ctlLookup()
        Me.lblControlUnits = New System.Windows.Forms.Label()
        Me.curControlUnits = New RalriTec.ctlCurrencyBox()
        Me.lblClientMatter = New System.Windows.Forms.Label()
        Me.ctlClientMatter = New RalriTec.ctlLookupClientMatter()
        Me.lblWorkType = New System.Windows.Forms.Label()
        Me.lupWorkType = New RalriTec.ctlLookup()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.cboRate = New System.Windows.Forms.ComboBox()
        Me.lblRateAmount = New System.Windows.Forms.Label()
        Me.curRateAmount = New RalriTec.ctlCurrencyBox()
        Me.lblUnits = New System.Windows.Forms.Label()
        Me.curUnits = New RalriTec.ctlCurrencyBox()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail = New System.Windows.Forms.TextBox()
        Me.btnAddItem = New System.Windows.Forms.Button()
        Me.grdItems = New System.Windows.Forms.DataGridView()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.colClientMatter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colWorkType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRateAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUnits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDetail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblRefNo
        '
        Me.lblRefNo.AutoSize = True
        Me.lblRefNo.Location = New System.Drawing.Point(12, 49)
        Me.lblRefNo.Name = "lblRefNo"
        Me.lblRefNo.Size = New System.Drawing.Size(110, 13)
        Me.lblRefNo.TabIndex = 2
        Me.lblRefNo.Text = "Reference"
        '
        'txtRefNo
        '
        Me.txtRefNo.MaxLength = 10
        Me.txtRefNo.Location = New System.Drawing.Point(130, 45)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(120, 20)
        Me.txtRefNo.TabIndex = 3
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.Location = New System.Drawing.Point(12, 79)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(110, 13)
        Me.lblStaff.TabIndex = 4
        Me.lblStaff.Text = "Staff"
        '
        'lupStaff
        '
        Me.lupStaff.AmountSplit = Nothing
        Me.lupStaff.ForceSplit = False
        Me.lupStaff.IsLocked = False
        Me.lupStaff.IsSplit = False
        Me.lupStaff.Location = New System.Drawing.Point(130, 75)
        Me.lupStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupStaff.Name = "lupStaff"
        Me.lupStaff.NominalCodeSplit = Nothing
        Me.lupStaff.ShowSplit = False
        Me.lupStaff.Size = New System.Drawing.Size(300, 25)
        Me.lupStaff.SplitChecksumAmount = 0.0R
        Me.lupStaff.TabIndex = 5
        Me.lupStaff.TextField = "[PLEASE SELECT]"
        '
        'lblControlUnits
        '
        Me.lblControlUnits.AutoSize = True
        Me.lblControlUnits.Location = New System.Drawing.Point(12, 109)
        Me.lblControlUnits.Name = "lblControlUnits"
        Me.lblControlUnits.Size = New System.Drawing.Size(110, 13)
        Me.lblControlUnits.TabIndex = 6
        Me.lblControlUnits.Text = "Control Units"
        '
        'curControlUnits
        '
        Me.curControlUnits.bNudgeFix = False
        Me.curControlUnits.IsReadOnly = False
        Me.curControlUnits.Location = New System.Drawing.Point(130, 105)
        Me.curControlUnits.Name = "curControlUnits"
        Me.curControlUnits.Size = New System.Drawing.Size(120, 20)
        Me.curControlUnits.TabIndex = 7
        Me.curControlUnits.Value = 0.0R
        '
        'lblClientMatter
        '
        Me.lblClientMatter.AutoSize = True
        Me.lblClientMatter.Location = New System.Drawing.Point(12, 149)
        Me.lblClientMatter.Name = "lblClientMatter"
        Me.lblClientMatter.Size = New System.Drawing.Size(110, 13)
        Me.lblClientMatter.TabIndex = 8
        Me.lblClientMatter.Text = "Client/Matter"
        '
        'ctlClientMatter
        '
        Me.ctlClientMatter.EnableSplit = False
        Me.ctlClientMatter.Location = New System.Drawing.Point(130, 145)
        Me.ctlClientMatter.Name = "ctlClientMatter"
        Me.ctlClientMatter.Size = New System.Drawing.Size(440, 26)
        Me.ctlClientMatter.TabIndex = 9
        '
        'lblWorkType
        '
        Me.lblWorkType.AutoSize = True
        Me.lblWorkType.Location = New System.Drawing.Point(12, 179)
        Me.lblWorkType.Name = "lblWorkType"
        Me.lblWorkType.Size = New System.Drawing.Size(110, 13)
        Me.lblWorkType.TabIndex = 10
        Me.lblWorkType.Text = "Work Type"
        '
        'lupWorkType
        '
        Me.lupWorkType.AmountSplit = Nothing
        Me.lupWorkType.ForceSplit = False
        Me.lupWorkType.IsLocked = False
        Me.lupWorkType.IsSplit = False
        Me.lupWorkType.Location = New System.Drawing.Point(130, 175)
        Me.lupWorkType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
        Me.lupWorkType.Name = "lupWorkType"
        Me.lupWorkType.NominalCodeSplit = Nothing
        Me.lupWorkType.ShowSplit = False
        Me.lupWorkType.Size = New System.Drawing.Size(300, 25)
        Me.lupWorkType.SplitChecksumAmount = 0.0R
        Me.lupWorkType.TabIndex = 11
        Me.lupWorkType.TextField = "[PLEASE SELECT]"
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.Location = New System.Drawing.Point(12, 209)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(110, 13)
        Me.lblRate.TabIndex = 12
        Me.lblRate.Text = "Rate"
        '
        'cboRate
        '
        Me.cboRate.Location = New System.Drawing.Point(130, 205)
        Me.cboRate.Name = "cboRate"
        Me.cboRate.Size = New System.Drawing.Size(60, 21)
        Me.cboRate.TabIndex = 13
        '
        'lblRateAmount
        '
        Me.lblRateAmount.AutoSize = True
        Me.lblRateAmount.Location = New System.Drawing.Point(12, 239)
        Me.lblRateAmount.Name = "lblRateAmount"
        Me.lblRateAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblRateAmount.TabIndex = 14
        Me.lblRateAmount.Text = "Rate Amount"
        '
        'curRateAmount
        '
        Me.curRateAmount.bNudgeFix = False
        Me.curRateAmount.IsReadOnly = False
        Me.curRateAmount.Location = New System.Drawing.Point(130, 235)
        Me.curRateAmount.Name = "curRateAmount"
        Me.curRateAmount.Size = New System.Drawing.Size(120, 20)
        Me.curRateAmount.TabIndex = 15
        Me.curRateAmount.Value = 0.0R
        '
        'lblUnits
        '
        Me.lblUnits.AutoSize = True
        Me.lblUnits.Location = New System.Drawing.Point(12, 269)
        Me.lblUnits.Name = "lblUnits"
        Me.lblUnits.Size = New System.Drawing.Size(110, 13)
        Me.lblUnits.TabIndex = 16
        Me.lblUnits.Text = "Units"
        '
        'curUnits
        '
        Me.curUnits.bNudgeFix = False
        Me.curUnits.IsReadOnly = False
        Me.curUnits.Location = New System.Drawing.Point(130, 265)
        Me.curUnits.Name = "curUnits"
        Me.curUnits.Size = New System.Drawing.Size(120, 20)
        Me.curUnits.TabIndex = 17
        Me.curUnits.Value = 0.0R
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 299)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(110, 13)
        Me.lblDetail.TabIndex = 18
        Me.lblDetail.Text = "Detail"
        '
        'txtDetail
        '
        Me.txtDetail.MaxLength = 50
        Me.txtDetail.Location = New System.Drawing.Point(130, 295)
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail.TabIndex = 19
        '
        'btnAddItem
        '
        Me.btnAddItem.Location = New System.Drawing.Point(130, 322)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.Size = New System.Drawing.Size(100, 25)
        Me.btnAddItem.TabIndex = 20
        Me.btnAddItem.Text = "Add Item"
        Me.btnAddItem.UseVisualStyleBackColor = True
        '
        'grdItems
        '
        Me.grdItems.AllowUserToAddRows = False
        Me.grdItems.AllowUserToDeleteRows = False
        Me.grdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colClientMatter, Me.colWorkType, Me.colRate, Me.colRateAmount, Me.colUnits, Me.colValue, Me.colDetail})
        Me.grdItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdItems.Location = New System.Drawing.Point(12, 355)
        Me.grdItems.Name = "grdItems"
        Me.grdItems.Size = New System.Drawing.Size(696, 130)
        Me.grdItems.TabIndex = 21
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(540, 500)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(630, 500)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'colClientMatter
        '
        Me.colClientMatter.HeaderText = "Client/Matter"
        Me.colClientMatter.Name = "colClientMatter"
        Me.colClientMatter.ReadOnly = True
        Me.colClientMatter.Width = 110
        '
        'colWorkType
        '
        Me.colWorkType.HeaderText = "Work"
        Me.colWorkType.Name = "colWorkType"
        Me.colWorkType.ReadOnly = True
        Me.colWorkType.Width = 60
        '
        'colRate
        '
        Me.colRate.HeaderText = "Rate"
        Me.colRate.Name = "colRate"
        Me.colRate.ReadOnly = True
        Me.colRate.Width = 40
        '
        'colRateAmount
        '
        Me.colRateAmount.HeaderText = "Rate Amount"
        Me.colRateAmount.Name = "colRateAmount"
        Me.colRateAmount.ReadOnly = True
        Me.colRateAmount.Width = 80
        '
        'colUnits
        '
        Me.colUnits.HeaderText = "Units"
        Me.colUnits.Name = "colUnits"
        Me.colUnits.ReadOnly = True
        Me.colUnits.Width = 60
        '
        'colValue
        '
        Me.colValue.HeaderText = "Value"
        Me.colValue.Name = "colValue"
        Me.colValue.ReadOnly = True
        Me.colValue.Width = 80
        '
        'colDetail
        '
        Me.colDetail.HeaderText = "Detail"
        Me.colDetail.Name = "colDetail"
        Me.colDetail.ReadOnly = True
        Me.colDetail.Width = 220
        '
        'frmTimeAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(720, 540)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdItems)
        Me.Controls.Add(Me.btnAddItem)
        Me.Controls.Add(Me.txtDetail)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.curUnits)
        Me.Controls.Add(Me.lblUnits)
        Me.Controls.Add(Me.curRateAmount)
        Me.Controls.Add(Me.lblRateAmount)
        Me.Controls.Add(Me.cboRate)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.lupWorkType)
        Me.Controls.Add(Me.lblWorkType)
        Me.Controls.Add(Me.ctlClientMatter)
        Me.Controls.Add(Me.lblClientMatter)
        Me.Controls.Add(Me.curControlUnits)
        Me.Controls.Add(Me.lblControlUnits)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.lblTrans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimeAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Time Recording"
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents dteTrans As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents lblControlUnits As System.Windows.Forms.Label
    Friend WithEvents curControlUnits As RalriTec.ctlCurrencyBox
    Friend WithEvents lblClientMatter As System.Windows.Forms.Label
    Friend WithEvents ctlClientMatter As RalriTec.ctlLookupClientMatter
    Friend WithEvents lblWorkType As System.Windows.Forms.Label
    Friend WithEvents lupWorkType As RalriTec.ctlLookup
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents cboRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblRateAmount As System.Windows.Forms.Label
    Friend WithEvents curRateAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblUnits As System.Windows.Forms.Label
    Friend WithEvents curUnits As RalriTec.ctlCurrencyBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail As System.Windows.Forms.TextBox
    Friend WithEvents btnAddItem As System.Windows.Forms.Button
    Friend WithEvents grdItems As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents colClientMatter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colWorkType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRateAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUnits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDetail As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
