<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLookup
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
        Me.grdItems = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.cboLookupGroup = New System.Windows.Forms.ComboBox
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.pnlStandard = New System.Windows.Forms.Panel
        Me.ctlPorN = New RalriTec.ctlLookup
        Me.lblPorN = New System.Windows.Forms.Label
        Me.btnStandardUpdate = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlCurrency = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCurrencySymbol = New System.Windows.Forms.TextBox
        Me.chkCurrencyEuro = New System.Windows.Forms.CheckBox
        Me.chkCurrencyBase = New System.Windows.Forms.CheckBox
        Me.chkCurrencyFixed = New System.Windows.Forms.CheckBox
        Me.curCurrencyLocalValue = New RalriTec.ctlCurrencyBox
        Me.curCurrencyForeignValue = New RalriTec.ctlCurrencyBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnCurrencyUpdate = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtCurrencyDescription = New System.Windows.Forms.TextBox
        Me.txtCurrencyCode = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.pnlStaff = New System.Windows.Forms.Panel
        Me.curStaffCost = New RalriTec.ctlCurrencyBox
        Me.curStaffRate2 = New RalriTec.ctlCurrencyBox
        Me.curStaffRate1 = New RalriTec.ctlCurrencyBox
        Me.txtStaffComments = New System.Windows.Forms.TextBox
        Me.lblStaffComments = New System.Windows.Forms.Label
        Me.ctlStaffDepartment = New RalriTec.ctlLookup
        Me.ctlStaffWorkType = New RalriTec.ctlLookup
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblCost = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnStaffUpdate = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtStaffName = New System.Windows.Forms.TextBox
        Me.txtStaffCode = New System.Windows.Forms.TextBox
        Me.lblStaffName = New System.Windows.Forms.Label
        Me.lblStaffCode = New System.Windows.Forms.Label
        Me.pnlVatRate = New System.Windows.Forms.Panel
        Me.curVatRate = New RalriTec.ctlCurrencyBox
        Me.btnVatRateUpdate = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtVatCode = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CtlHelpButton1 = New RalriTec.ctlHelpButton
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlStandard.SuspendLayout()
        Me.pnlCurrency.SuspendLayout()
        Me.pnlStaff.SuspendLayout()
        Me.pnlVatRate.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdItems
        '
        Me.grdItems.AllowUserToAddRows = False
        Me.grdItems.AllowUserToDeleteRows = False
        Me.grdItems.AllowUserToResizeRows = False
        Me.grdItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdItems.Location = New System.Drawing.Point(12, 49)
        Me.grdItems.Name = "grdItems"
        Me.grdItems.ReadOnly = True
        Me.grdItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdItems.Size = New System.Drawing.Size(340, 355)
        Me.grdItems.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnEdit)
        Me.Panel2.Controls.Add(Me.btnAdd)
        Me.Panel2.Location = New System.Drawing.Point(12, 410)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(340, 39)
        Me.Panel2.TabIndex = 2
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(262, 13)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(68, 23)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(188, 13)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(114, 13)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(68, 23)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(40, 13)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 23)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'cboLookupGroup
        '
        Me.cboLookupGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLookupGroup.FormattingEnabled = True
        Me.cboLookupGroup.Location = New System.Drawing.Point(12, 12)
        Me.cboLookupGroup.Name = "cboLookupGroup"
        Me.cboLookupGroup.Size = New System.Drawing.Size(235, 21)
        Me.cboLookupGroup.TabIndex = 3
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlStandard)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlCurrency)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlStaff)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlVatRate)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(373, 49)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(517, 355)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'pnlStandard
        '
        Me.pnlStandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStandard.Controls.Add(Me.ctlPorN)
        Me.pnlStandard.Controls.Add(Me.lblPorN)
        Me.pnlStandard.Controls.Add(Me.btnStandardUpdate)
        Me.pnlStandard.Controls.Add(Me.Panel3)
        Me.pnlStandard.Controls.Add(Me.txtDescription)
        Me.pnlStandard.Controls.Add(Me.txtCode)
        Me.pnlStandard.Controls.Add(Me.Label2)
        Me.pnlStandard.Controls.Add(Me.Label1)
        Me.pnlStandard.Location = New System.Drawing.Point(3, 3)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(498, 193)
        Me.pnlStandard.TabIndex = 2
        '
        'ctlPorN
        '
        Me.ctlPorN.AmountSplit = Nothing
        Me.ctlPorN.ForceSplit = False
        Me.ctlPorN.IsLocked = False
        Me.ctlPorN.IsSplit = False
        Me.ctlPorN.Location = New System.Drawing.Point(113, 82)
        Me.ctlPorN.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPETYPE
        Me.ctlPorN.Name = "ctlPorN"
        Me.ctlPorN.NominalCodeSplit = Nothing
        Me.ctlPorN.ShowSplit = False
        Me.ctlPorN.Size = New System.Drawing.Size(148, 25)
        Me.ctlPorN.SplitChecksumAmount = 0
        Me.ctlPorN.TabIndex = 7
        Me.ctlPorN.TextField = "[PLEASE SELECT]"
        Me.ctlPorN.Value = ""
        Me.ctlPorN.VatCodeSplit = Nothing
        Me.ctlPorN.Visible = False
        '
        'lblPorN
        '
        Me.lblPorN.AutoSize = True
        Me.lblPorN.Location = New System.Drawing.Point(29, 82)
        Me.lblPorN.Name = "lblPorN"
        Me.lblPorN.Size = New System.Drawing.Size(37, 13)
        Me.lblPorN.TabIndex = 6
        Me.lblPorN.Text = "P or N"
        Me.lblPorN.Visible = False
        '
        'btnStandardUpdate
        '
        Me.btnStandardUpdate.Location = New System.Drawing.Point(403, 124)
        Me.btnStandardUpdate.Name = "btnStandardUpdate"
        Me.btnStandardUpdate.Size = New System.Drawing.Size(65, 24)
        Me.btnStandardUpdate.TabIndex = 5
        Me.btnStandardUpdate.Text = "Update"
        Me.btnStandardUpdate.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(32, 117)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(436, 1)
        Me.Panel3.TabIndex = 4
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(113, 49)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(131, 20)
        Me.txtDescription.TabIndex = 3
        '
        'txtCode
        '
        Me.txtCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCode.Location = New System.Drawing.Point(113, 16)
        Me.txtCode.MaxLength = 10
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(131, 20)
        Me.txtCode.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Code"
        '
        'pnlCurrency
        '
        Me.pnlCurrency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCurrency.Controls.Add(Me.Label7)
        Me.pnlCurrency.Controls.Add(Me.txtCurrencySymbol)
        Me.pnlCurrency.Controls.Add(Me.chkCurrencyEuro)
        Me.pnlCurrency.Controls.Add(Me.chkCurrencyBase)
        Me.pnlCurrency.Controls.Add(Me.chkCurrencyFixed)
        Me.pnlCurrency.Controls.Add(Me.curCurrencyLocalValue)
        Me.pnlCurrency.Controls.Add(Me.curCurrencyForeignValue)
        Me.pnlCurrency.Controls.Add(Me.Label13)
        Me.pnlCurrency.Controls.Add(Me.Label14)
        Me.pnlCurrency.Controls.Add(Me.btnCurrencyUpdate)
        Me.pnlCurrency.Controls.Add(Me.Panel6)
        Me.pnlCurrency.Controls.Add(Me.txtCurrencyDescription)
        Me.pnlCurrency.Controls.Add(Me.txtCurrencyCode)
        Me.pnlCurrency.Controls.Add(Me.Label15)
        Me.pnlCurrency.Controls.Add(Me.Label16)
        Me.pnlCurrency.Location = New System.Drawing.Point(3, 202)
        Me.pnlCurrency.Name = "pnlCurrency"
        Me.pnlCurrency.Size = New System.Drawing.Size(498, 289)
        Me.pnlCurrency.TabIndex = 7
        Me.pnlCurrency.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(268, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Symbol"
        '
        'txtCurrencySymbol
        '
        Me.txtCurrencySymbol.Location = New System.Drawing.Point(320, 16)
        Me.txtCurrencySymbol.MaxLength = 1
        Me.txtCurrencySymbol.Name = "txtCurrencySymbol"
        Me.txtCurrencySymbol.Size = New System.Drawing.Size(40, 20)
        Me.txtCurrencySymbol.TabIndex = 3
        '
        'chkCurrencyEuro
        '
        Me.chkCurrencyEuro.AutoSize = True
        Me.chkCurrencyEuro.Location = New System.Drawing.Point(30, 188)
        Me.chkCurrencyEuro.Name = "chkCurrencyEuro"
        Me.chkCurrencyEuro.Size = New System.Drawing.Size(48, 17)
        Me.chkCurrencyEuro.TabIndex = 9
        Me.chkCurrencyEuro.Text = "Euro"
        Me.chkCurrencyEuro.UseVisualStyleBackColor = True
        '
        'chkCurrencyBase
        '
        Me.chkCurrencyBase.AutoSize = True
        Me.chkCurrencyBase.Location = New System.Drawing.Point(30, 165)
        Me.chkCurrencyBase.Name = "chkCurrencyBase"
        Me.chkCurrencyBase.Size = New System.Drawing.Size(50, 17)
        Me.chkCurrencyBase.TabIndex = 8
        Me.chkCurrencyBase.Text = "Base"
        Me.chkCurrencyBase.UseVisualStyleBackColor = True
        '
        'chkCurrencyFixed
        '
        Me.chkCurrencyFixed.AutoSize = True
        Me.chkCurrencyFixed.Location = New System.Drawing.Point(30, 142)
        Me.chkCurrencyFixed.Name = "chkCurrencyFixed"
        Me.chkCurrencyFixed.Size = New System.Drawing.Size(51, 17)
        Me.chkCurrencyFixed.TabIndex = 7
        Me.chkCurrencyFixed.Text = "Fixed"
        Me.chkCurrencyFixed.UseVisualStyleBackColor = True
        '
        'curCurrencyLocalValue
        '
        Me.curCurrencyLocalValue.bNudgeFix = False
        Me.curCurrencyLocalValue.IsReadOnly = False
        Me.curCurrencyLocalValue.Location = New System.Drawing.Point(113, 100)
        Me.curCurrencyLocalValue.Name = "curCurrencyLocalValue"
        Me.curCurrencyLocalValue.ShowForeignCurr = False
        Me.curCurrencyLocalValue.Size = New System.Drawing.Size(96, 20)
        Me.curCurrencyLocalValue.TabIndex = 6
        Me.curCurrencyLocalValue.Value = 0
        '
        'curCurrencyForeignValue
        '
        Me.curCurrencyForeignValue.bNudgeFix = False
        Me.curCurrencyForeignValue.IsReadOnly = False
        Me.curCurrencyForeignValue.Location = New System.Drawing.Point(113, 71)
        Me.curCurrencyForeignValue.Name = "curCurrencyForeignValue"
        Me.curCurrencyForeignValue.ShowForeignCurr = False
        Me.curCurrencyForeignValue.Size = New System.Drawing.Size(96, 20)
        Me.curCurrencyForeignValue.TabIndex = 5
        Me.curCurrencyForeignValue.Value = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(28, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Local Value"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(28, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Foreign Value"
        '
        'btnCurrencyUpdate
        '
        Me.btnCurrencyUpdate.Location = New System.Drawing.Point(403, 223)
        Me.btnCurrencyUpdate.Name = "btnCurrencyUpdate"
        Me.btnCurrencyUpdate.Size = New System.Drawing.Size(65, 24)
        Me.btnCurrencyUpdate.TabIndex = 10
        Me.btnCurrencyUpdate.Text = "Update"
        Me.btnCurrencyUpdate.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(32, 216)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(436, 1)
        Me.Panel6.TabIndex = 4
        '
        'txtCurrencyDescription
        '
        Me.txtCurrencyDescription.Location = New System.Drawing.Point(113, 42)
        Me.txtCurrencyDescription.Name = "txtCurrencyDescription"
        Me.txtCurrencyDescription.Size = New System.Drawing.Size(131, 20)
        Me.txtCurrencyDescription.TabIndex = 4
        '
        'txtCurrencyCode
        '
        Me.txtCurrencyCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCurrencyCode.Location = New System.Drawing.Point(113, 16)
        Me.txtCurrencyCode.MaxLength = 5
        Me.txtCurrencyCode.Name = "txtCurrencyCode"
        Me.txtCurrencyCode.Size = New System.Drawing.Size(96, 20)
        Me.txtCurrencyCode.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(27, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Description"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(27, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Code"
        '
        'pnlStaff
        '
        Me.pnlStaff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStaff.Controls.Add(Me.curStaffCost)
        Me.pnlStaff.Controls.Add(Me.curStaffRate2)
        Me.pnlStaff.Controls.Add(Me.curStaffRate1)
        Me.pnlStaff.Controls.Add(Me.txtStaffComments)
        Me.pnlStaff.Controls.Add(Me.lblStaffComments)
        Me.pnlStaff.Controls.Add(Me.ctlStaffDepartment)
        Me.pnlStaff.Controls.Add(Me.ctlStaffWorkType)
        Me.pnlStaff.Controls.Add(Me.Label6)
        Me.pnlStaff.Controls.Add(Me.Label5)
        Me.pnlStaff.Controls.Add(Me.lblCost)
        Me.pnlStaff.Controls.Add(Me.Label4)
        Me.pnlStaff.Controls.Add(Me.Label3)
        Me.pnlStaff.Controls.Add(Me.btnStaffUpdate)
        Me.pnlStaff.Controls.Add(Me.Panel4)
        Me.pnlStaff.Controls.Add(Me.txtStaffName)
        Me.pnlStaff.Controls.Add(Me.txtStaffCode)
        Me.pnlStaff.Controls.Add(Me.lblStaffName)
        Me.pnlStaff.Controls.Add(Me.lblStaffCode)
        Me.pnlStaff.Location = New System.Drawing.Point(3, 497)
        Me.pnlStaff.Name = "pnlStaff"
        Me.pnlStaff.Size = New System.Drawing.Size(498, 298)
        Me.pnlStaff.TabIndex = 8
        Me.pnlStaff.Visible = False
        '
        'curStaffCost
        '
        Me.curStaffCost.bNudgeFix = False
        Me.curStaffCost.IsReadOnly = False
        Me.curStaffCost.Location = New System.Drawing.Point(334, 71)
        Me.curStaffCost.Name = "curStaffCost"
        Me.curStaffCost.ShowForeignCurr = False
        Me.curStaffCost.Size = New System.Drawing.Size(134, 20)
        Me.curStaffCost.TabIndex = 6
        Me.curStaffCost.Value = 0
        '
        'curStaffRate2
        '
        Me.curStaffRate2.bNudgeFix = False
        Me.curStaffRate2.IsReadOnly = False
        Me.curStaffRate2.Location = New System.Drawing.Point(334, 45)
        Me.curStaffRate2.Name = "curStaffRate2"
        Me.curStaffRate2.ShowForeignCurr = False
        Me.curStaffRate2.Size = New System.Drawing.Size(134, 20)
        Me.curStaffRate2.TabIndex = 5
        Me.curStaffRate2.Value = 0
        '
        'curStaffRate1
        '
        Me.curStaffRate1.bNudgeFix = False
        Me.curStaffRate1.IsReadOnly = False
        Me.curStaffRate1.Location = New System.Drawing.Point(334, 16)
        Me.curStaffRate1.Name = "curStaffRate1"
        Me.curStaffRate1.ShowForeignCurr = False
        Me.curStaffRate1.Size = New System.Drawing.Size(134, 20)
        Me.curStaffRate1.TabIndex = 4
        Me.curStaffRate1.Value = 0
        '
        'txtStaffComments
        '
        Me.txtStaffComments.Location = New System.Drawing.Point(113, 151)
        Me.txtStaffComments.Multiline = True
        Me.txtStaffComments.Name = "txtStaffComments"
        Me.txtStaffComments.Size = New System.Drawing.Size(355, 59)
        Me.txtStaffComments.TabIndex = 9
        '
        'lblStaffComments
        '
        Me.lblStaffComments.AutoSize = True
        Me.lblStaffComments.Location = New System.Drawing.Point(29, 151)
        Me.lblStaffComments.Name = "lblStaffComments"
        Me.lblStaffComments.Size = New System.Drawing.Size(56, 13)
        Me.lblStaffComments.TabIndex = 16
        Me.lblStaffComments.Text = "Comments"
        '
        'ctlStaffDepartment
        '
        Me.ctlStaffDepartment.AmountSplit = Nothing
        Me.ctlStaffDepartment.ForceSplit = False
        Me.ctlStaffDepartment.IsLocked = False
        Me.ctlStaffDepartment.IsSplit = False
        Me.ctlStaffDepartment.Location = New System.Drawing.Point(113, 116)
        Me.ctlStaffDepartment.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_DEPARTMENT
        Me.ctlStaffDepartment.Name = "ctlStaffDepartment"
        Me.ctlStaffDepartment.NominalCodeSplit = Nothing
        Me.ctlStaffDepartment.ShowSplit = False
        Me.ctlStaffDepartment.Size = New System.Drawing.Size(148, 25)
        Me.ctlStaffDepartment.SplitChecksumAmount = 0
        Me.ctlStaffDepartment.TabIndex = 8
        Me.ctlStaffDepartment.TextField = "[PLEASE SELECT]"
        Me.ctlStaffDepartment.Value = ""
        Me.ctlStaffDepartment.VatCodeSplit = Nothing
        '
        'ctlStaffWorkType
        '
        Me.ctlStaffWorkType.AmountSplit = Nothing
        Me.ctlStaffWorkType.ForceSplit = False
        Me.ctlStaffWorkType.IsLocked = False
        Me.ctlStaffWorkType.IsSplit = False
        Me.ctlStaffWorkType.Location = New System.Drawing.Point(113, 85)
        Me.ctlStaffWorkType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_WORKTYPE
        Me.ctlStaffWorkType.Name = "ctlStaffWorkType"
        Me.ctlStaffWorkType.NominalCodeSplit = Nothing
        Me.ctlStaffWorkType.ShowSplit = False
        Me.ctlStaffWorkType.Size = New System.Drawing.Size(148, 25)
        Me.ctlStaffWorkType.SplitChecksumAmount = 0
        Me.ctlStaffWorkType.TabIndex = 7
        Me.ctlStaffWorkType.TextField = "[PLEASE SELECT]"
        Me.ctlStaffWorkType.Value = ""
        Me.ctlStaffWorkType.VatCodeSplit = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Department"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Work Type"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Location = New System.Drawing.Point(267, 71)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(28, 13)
        Me.lblCost.TabIndex = 10
        Me.lblCost.Text = "Cost"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(264, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Rate 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(264, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Rate 1"
        '
        'btnStaffUpdate
        '
        Me.btnStaffUpdate.Location = New System.Drawing.Point(403, 223)
        Me.btnStaffUpdate.Name = "btnStaffUpdate"
        Me.btnStaffUpdate.Size = New System.Drawing.Size(65, 24)
        Me.btnStaffUpdate.TabIndex = 10
        Me.btnStaffUpdate.Text = "Update"
        Me.btnStaffUpdate.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(32, 216)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(436, 1)
        Me.Panel4.TabIndex = 4
        '
        'txtStaffName
        '
        Me.txtStaffName.Location = New System.Drawing.Point(113, 42)
        Me.txtStaffName.Name = "txtStaffName"
        Me.txtStaffName.Size = New System.Drawing.Size(131, 20)
        Me.txtStaffName.TabIndex = 3
        '
        'txtStaffCode
        '
        Me.txtStaffCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtStaffCode.Location = New System.Drawing.Point(113, 16)
        Me.txtStaffCode.MaxLength = 5
        Me.txtStaffCode.Name = "txtStaffCode"
        Me.txtStaffCode.Size = New System.Drawing.Size(131, 20)
        Me.txtStaffCode.TabIndex = 2
        '
        'lblStaffName
        '
        Me.lblStaffName.AutoSize = True
        Me.lblStaffName.Location = New System.Drawing.Point(27, 45)
        Me.lblStaffName.Name = "lblStaffName"
        Me.lblStaffName.Size = New System.Drawing.Size(35, 13)
        Me.lblStaffName.TabIndex = 1
        Me.lblStaffName.Text = "Name"
        '
        'lblStaffCode
        '
        Me.lblStaffCode.AutoSize = True
        Me.lblStaffCode.Location = New System.Drawing.Point(27, 19)
        Me.lblStaffCode.Name = "lblStaffCode"
        Me.lblStaffCode.Size = New System.Drawing.Size(32, 13)
        Me.lblStaffCode.TabIndex = 0
        Me.lblStaffCode.Text = "Code"
        '
        'pnlVatRate
        '
        Me.pnlVatRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVatRate.Controls.Add(Me.curVatRate)
        Me.pnlVatRate.Controls.Add(Me.btnVatRateUpdate)
        Me.pnlVatRate.Controls.Add(Me.Panel5)
        Me.pnlVatRate.Controls.Add(Me.txtVatCode)
        Me.pnlVatRate.Controls.Add(Me.Label8)
        Me.pnlVatRate.Controls.Add(Me.Label9)
        Me.pnlVatRate.Location = New System.Drawing.Point(3, 801)
        Me.pnlVatRate.Name = "pnlVatRate"
        Me.pnlVatRate.Size = New System.Drawing.Size(498, 161)
        Me.pnlVatRate.TabIndex = 9
        Me.pnlVatRate.Visible = False
        '
        'curVatRate
        '
        Me.curVatRate.bNudgeFix = False
        Me.curVatRate.IsReadOnly = False
        Me.curVatRate.Location = New System.Drawing.Point(113, 51)
        Me.curVatRate.Name = "curVatRate"
        Me.curVatRate.ShowForeignCurr = False
        Me.curVatRate.Size = New System.Drawing.Size(131, 20)
        Me.curVatRate.TabIndex = 3
        Me.curVatRate.Value = 0
        '
        'btnVatRateUpdate
        '
        Me.btnVatRateUpdate.Location = New System.Drawing.Point(403, 124)
        Me.btnVatRateUpdate.Name = "btnVatRateUpdate"
        Me.btnVatRateUpdate.Size = New System.Drawing.Size(65, 24)
        Me.btnVatRateUpdate.TabIndex = 4
        Me.btnVatRateUpdate.Text = "Update"
        Me.btnVatRateUpdate.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(32, 117)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(436, 1)
        Me.Panel5.TabIndex = 4
        '
        'txtVatCode
        '
        Me.txtVatCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVatCode.Location = New System.Drawing.Point(113, 16)
        Me.txtVatCode.MaxLength = 1
        Me.txtVatCode.Name = "txtVatCode"
        Me.txtVatCode.Size = New System.Drawing.Size(30, 20)
        Me.txtVatCode.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Rate"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Code"
        '
        'CtlHelpButton1
        '
        Me.CtlHelpButton1.HelpDocument = "disbursementlist.htm"
        Me.CtlHelpButton1.Location = New System.Drawing.Point(810, 12)
        Me.CtlHelpButton1.Name = "CtlHelpButton1"
        Me.CtlHelpButton1.Size = New System.Drawing.Size(64, 27)
        Me.CtlHelpButton1.TabIndex = 22
        '
        'frmLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 472)
        Me.Controls.Add(Me.CtlHelpButton1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.cboLookupGroup)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.grdItems)
        Me.Name = "frmLookup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmLookup"
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.pnlStandard.ResumeLayout(False)
        Me.pnlStandard.PerformLayout()
        Me.pnlCurrency.ResumeLayout(False)
        Me.pnlCurrency.PerformLayout()
        Me.pnlStaff.ResumeLayout(False)
        Me.pnlStaff.PerformLayout()
        Me.pnlVatRate.ResumeLayout(False)
        Me.pnlVatRate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdItems As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboLookupGroup As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlStandard As System.Windows.Forms.Panel
    Friend WithEvents ctlPorN As RalriTec.ctlLookup
    Friend WithEvents lblPorN As System.Windows.Forms.Label
    Friend WithEvents btnStandardUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCurrency As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCurrencySymbol As System.Windows.Forms.TextBox
    Friend WithEvents chkCurrencyEuro As System.Windows.Forms.CheckBox
    Friend WithEvents chkCurrencyBase As System.Windows.Forms.CheckBox
    Friend WithEvents chkCurrencyFixed As System.Windows.Forms.CheckBox
    Friend WithEvents curCurrencyLocalValue As RalriTec.ctlCurrencyBox
    Friend WithEvents curCurrencyForeignValue As RalriTec.ctlCurrencyBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnCurrencyUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtCurrencyDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrencyCode As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pnlStaff As System.Windows.Forms.Panel
    Friend WithEvents curStaffCost As RalriTec.ctlCurrencyBox
    Friend WithEvents curStaffRate2 As RalriTec.ctlCurrencyBox
    Friend WithEvents curStaffRate1 As RalriTec.ctlCurrencyBox
    Friend WithEvents txtStaffComments As System.Windows.Forms.TextBox
    Friend WithEvents lblStaffComments As System.Windows.Forms.Label
    Friend WithEvents ctlStaffDepartment As RalriTec.ctlLookup
    Friend WithEvents ctlStaffWorkType As RalriTec.ctlLookup
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnStaffUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtStaffName As System.Windows.Forms.TextBox
    Friend WithEvents txtStaffCode As System.Windows.Forms.TextBox
    Friend WithEvents lblStaffName As System.Windows.Forms.Label
    Friend WithEvents lblStaffCode As System.Windows.Forms.Label
    Friend WithEvents pnlVatRate As System.Windows.Forms.Panel
    Friend WithEvents curVatRate As RalriTec.ctlCurrencyBox
    Friend WithEvents btnVatRateUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtVatCode As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents CtlHelpButton1 As RalriTec.ctlHelpButton
End Class
