<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExtraDetailAddEdit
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
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlExtraDetail1 = New System.Windows.Forms.Panel()
        Me.txtExtraField1 = New System.Windows.Forms.TextBox()
        Me.lblExtraField1 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail2 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail3 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail4 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail5 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail6 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail7 = New System.Windows.Forms.Panel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail8 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlExtraDetail9 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdExtraDetails = New System.Windows.Forms.DataGridView()
        Me.AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatterNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FIeld8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtMatter = New System.Windows.Forms.TextBox()
        Me.CLIENTEXTRADETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientExtraFields = New RalriTec.dsClientExtraFields()
        Me.CLIENTEXTRADETAILSTableAdapter = New RalriTec.dsClientExtraFieldsTableAdapters.CLIENTEXTRADETAILSTableAdapter()
        Me.MATTEREXTRADETAILSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMatterExtraFields3 = New RalriTec.dsMatterExtraFields3()
        Me.MATTEREXTRADETAILSTableAdapter = New RalriTec.dsMatterExtraFields3TableAdapters.MATTEREXTRADETAILSTableAdapter()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.pnlExtraDetail1.SuspendLayout()
        Me.pnlExtraDetail2.SuspendLayout()
        Me.pnlExtraDetail3.SuspendLayout()
        Me.pnlExtraDetail4.SuspendLayout()
        Me.pnlExtraDetail5.SuspendLayout()
        Me.pnlExtraDetail6.SuspendLayout()
        Me.pnlExtraDetail7.SuspendLayout()
        Me.pnlExtraDetail8.SuspendLayout()
        Me.pnlExtraDetail9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdExtraDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTEXTRADETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientExtraFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATTEREXTRADETAILSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMatterExtraFields3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(555, 223)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 28
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtClient
        '
        Me.txtClient.Enabled = False
        Me.txtClient.Location = New System.Drawing.Point(699, 12)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(100, 20)
        Me.txtClient.TabIndex = 29
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail1)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail2)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail3)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail4)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail5)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail6)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail7)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail8)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlExtraDetail9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(805, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(557, 510)
        Me.FlowLayoutPanel1.TabIndex = 30
        '
        'pnlExtraDetail1
        '
        Me.pnlExtraDetail1.Controls.Add(Me.txtExtraField1)
        Me.pnlExtraDetail1.Controls.Add(Me.lblExtraField1)
        Me.pnlExtraDetail1.Location = New System.Drawing.Point(3, 3)
        Me.pnlExtraDetail1.Name = "pnlExtraDetail1"
        Me.pnlExtraDetail1.Size = New System.Drawing.Size(533, 31)
        Me.pnlExtraDetail1.TabIndex = 0
        '
        'txtExtraField1
        '
        Me.txtExtraField1.Location = New System.Drawing.Point(110, 3)
        Me.txtExtraField1.Name = "txtExtraField1"
        Me.txtExtraField1.Size = New System.Drawing.Size(373, 20)
        Me.txtExtraField1.TabIndex = 1
        '
        'lblExtraField1
        '
        Me.lblExtraField1.AutoSize = True
        Me.lblExtraField1.Location = New System.Drawing.Point(12, 3)
        Me.lblExtraField1.Name = "lblExtraField1"
        Me.lblExtraField1.Size = New System.Drawing.Size(39, 13)
        Me.lblExtraField1.TabIndex = 0
        Me.lblExtraField1.Text = "Label1"
        '
        'pnlExtraDetail2
        '
        Me.pnlExtraDetail2.Controls.Add(Me.TextBox1)
        Me.pnlExtraDetail2.Controls.Add(Me.Label1)
        Me.pnlExtraDetail2.Location = New System.Drawing.Point(3, 40)
        Me.pnlExtraDetail2.Name = "pnlExtraDetail2"
        Me.pnlExtraDetail2.Size = New System.Drawing.Size(533, 37)
        Me.pnlExtraDetail2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(110, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(373, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'pnlExtraDetail3
        '
        Me.pnlExtraDetail3.Controls.Add(Me.TextBox2)
        Me.pnlExtraDetail3.Controls.Add(Me.Label2)
        Me.pnlExtraDetail3.Location = New System.Drawing.Point(3, 83)
        Me.pnlExtraDetail3.Name = "pnlExtraDetail3"
        Me.pnlExtraDetail3.Size = New System.Drawing.Size(533, 37)
        Me.pnlExtraDetail3.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(110, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(373, 20)
        Me.TextBox2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label1"
        '
        'pnlExtraDetail4
        '
        Me.pnlExtraDetail4.Controls.Add(Me.TextBox3)
        Me.pnlExtraDetail4.Controls.Add(Me.Label3)
        Me.pnlExtraDetail4.Location = New System.Drawing.Point(3, 126)
        Me.pnlExtraDetail4.Name = "pnlExtraDetail4"
        Me.pnlExtraDetail4.Size = New System.Drawing.Size(533, 40)
        Me.pnlExtraDetail4.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(110, 9)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(373, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label1"
        '
        'pnlExtraDetail5
        '
        Me.pnlExtraDetail5.Controls.Add(Me.TextBox4)
        Me.pnlExtraDetail5.Controls.Add(Me.Label4)
        Me.pnlExtraDetail5.Location = New System.Drawing.Point(3, 172)
        Me.pnlExtraDetail5.Name = "pnlExtraDetail5"
        Me.pnlExtraDetail5.Size = New System.Drawing.Size(533, 38)
        Me.pnlExtraDetail5.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(110, 9)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(373, 20)
        Me.TextBox4.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label1"
        '
        'pnlExtraDetail6
        '
        Me.pnlExtraDetail6.Controls.Add(Me.TextBox5)
        Me.pnlExtraDetail6.Controls.Add(Me.Label5)
        Me.pnlExtraDetail6.Location = New System.Drawing.Point(3, 216)
        Me.pnlExtraDetail6.Name = "pnlExtraDetail6"
        Me.pnlExtraDetail6.Size = New System.Drawing.Size(533, 37)
        Me.pnlExtraDetail6.TabIndex = 5
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(110, 9)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(373, 20)
        Me.TextBox5.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label1"
        '
        'pnlExtraDetail7
        '
        Me.pnlExtraDetail7.Controls.Add(Me.TextBox6)
        Me.pnlExtraDetail7.Controls.Add(Me.Label6)
        Me.pnlExtraDetail7.Location = New System.Drawing.Point(3, 259)
        Me.pnlExtraDetail7.Name = "pnlExtraDetail7"
        Me.pnlExtraDetail7.Size = New System.Drawing.Size(533, 37)
        Me.pnlExtraDetail7.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(110, 9)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(373, 20)
        Me.TextBox6.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label1"
        '
        'pnlExtraDetail8
        '
        Me.pnlExtraDetail8.Controls.Add(Me.TextBox7)
        Me.pnlExtraDetail8.Controls.Add(Me.Label7)
        Me.pnlExtraDetail8.Location = New System.Drawing.Point(3, 302)
        Me.pnlExtraDetail8.Name = "pnlExtraDetail8"
        Me.pnlExtraDetail8.Size = New System.Drawing.Size(533, 40)
        Me.pnlExtraDetail8.TabIndex = 7
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(110, 9)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(373, 20)
        Me.TextBox7.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Label1"
        '
        'pnlExtraDetail9
        '
        Me.pnlExtraDetail9.Controls.Add(Me.TextBox8)
        Me.pnlExtraDetail9.Controls.Add(Me.Label8)
        Me.pnlExtraDetail9.Location = New System.Drawing.Point(3, 348)
        Me.pnlExtraDetail9.Name = "pnlExtraDetail9"
        Me.pnlExtraDetail9.Size = New System.Drawing.Size(533, 38)
        Me.pnlExtraDetail9.TabIndex = 8
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(110, 9)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(373, 20)
        Me.TextBox8.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Label1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(3, 392)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 38)
        Me.Panel1.TabIndex = 9
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(110, 9)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(373, 20)
        Me.TextBox9.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Label1"
        '
        'grdExtraDetails
        '
        Me.grdExtraDetails.AllowUserToAddRows = False
        Me.grdExtraDetails.AllowUserToDeleteRows = False
        Me.grdExtraDetails.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.grdExtraDetails.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdExtraDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdExtraDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdExtraDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountNo, Me.MatterNo, Me.Field1, Me.Field2, Me.Field3, Me.Field4, Me.Field5, Me.Field6, Me.Field7, Me.FIeld8, Me.Field9, Me.Field10})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdExtraDetails.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdExtraDetails.Location = New System.Drawing.Point(12, 29)
        Me.grdExtraDetails.MultiSelect = False
        Me.grdExtraDetails.Name = "grdExtraDetails"
        Me.grdExtraDetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdExtraDetails.Size = New System.Drawing.Size(618, 170)
        Me.grdExtraDetails.TabIndex = 31
        '
        'AccountNo
        '
        Me.AccountNo.DataPropertyName = "AccountNo"
        Me.AccountNo.HeaderText = "Account No"
        Me.AccountNo.Name = "AccountNo"
        Me.AccountNo.Visible = False
        '
        'MatterNo
        '
        Me.MatterNo.DataPropertyName = "MatterNo"
        Me.MatterNo.HeaderText = "MatterNo"
        Me.MatterNo.Name = "MatterNo"
        Me.MatterNo.Visible = False
        '
        'Field1
        '
        Me.Field1.DataPropertyName = "Field1"
        Me.Field1.HeaderText = "Field1"
        Me.Field1.Name = "Field1"
        Me.Field1.Visible = False
        '
        'Field2
        '
        Me.Field2.DataPropertyName = "Field2"
        Me.Field2.HeaderText = "Field2"
        Me.Field2.Name = "Field2"
        Me.Field2.Visible = False
        '
        'Field3
        '
        Me.Field3.DataPropertyName = "Field3"
        Me.Field3.HeaderText = "Field3"
        Me.Field3.Name = "Field3"
        Me.Field3.Visible = False
        '
        'Field4
        '
        Me.Field4.DataPropertyName = "Field4"
        Me.Field4.HeaderText = "Field4"
        Me.Field4.Name = "Field4"
        Me.Field4.Visible = False
        '
        'Field5
        '
        Me.Field5.DataPropertyName = "Field5"
        Me.Field5.HeaderText = "Field5"
        Me.Field5.Name = "Field5"
        Me.Field5.Visible = False
        '
        'Field6
        '
        Me.Field6.DataPropertyName = "Field6"
        Me.Field6.HeaderText = "Field6"
        Me.Field6.Name = "Field6"
        Me.Field6.Visible = False
        '
        'Field7
        '
        Me.Field7.DataPropertyName = "Field7"
        Me.Field7.HeaderText = "Field7"
        Me.Field7.Name = "Field7"
        Me.Field7.Visible = False
        '
        'FIeld8
        '
        Me.FIeld8.DataPropertyName = "FIeld8"
        Me.FIeld8.HeaderText = "Field8"
        Me.FIeld8.Name = "FIeld8"
        Me.FIeld8.Visible = False
        '
        'Field9
        '
        Me.Field9.DataPropertyName = "Field9"
        Me.Field9.HeaderText = "Field9"
        Me.Field9.Name = "Field9"
        Me.Field9.Visible = False
        '
        'Field10
        '
        Me.Field10.DataPropertyName = "Field10"
        Me.Field10.HeaderText = "Field10"
        Me.Field10.Name = "Field10"
        Me.Field10.Visible = False
        '
        'txtMatter
        '
        Me.txtMatter.Enabled = False
        Me.txtMatter.Location = New System.Drawing.Point(544, 3)
        Me.txtMatter.Name = "txtMatter"
        Me.txtMatter.Size = New System.Drawing.Size(100, 20)
        Me.txtMatter.TabIndex = 32
        '
        'CLIENTEXTRADETAILSBindingSource
        '
        Me.CLIENTEXTRADETAILSBindingSource.DataMember = "CLIENTEXTRADETAILS"
        Me.CLIENTEXTRADETAILSBindingSource.DataSource = Me.DsClientExtraFields
        '
        'DsClientExtraFields
        '
        Me.DsClientExtraFields.DataSetName = "dsClientExtraFields"
        Me.DsClientExtraFields.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLIENTEXTRADETAILSTableAdapter
        '
        Me.CLIENTEXTRADETAILSTableAdapter.ClearBeforeFill = True
        '
        'MATTEREXTRADETAILSBindingSource
        '
        Me.MATTEREXTRADETAILSBindingSource.DataMember = "MATTEREXTRADETAILS"
        Me.MATTEREXTRADETAILSBindingSource.DataSource = Me.DsMatterExtraFields3
        '
        'DsMatterExtraFields3
        '
        Me.DsMatterExtraFields3.DataSetName = "dsMatterExtraFields3"
        Me.DsMatterExtraFields3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MATTEREXTRADETAILSTableAdapter
        '
        Me.MATTEREXTRADETAILSTableAdapter.ClearBeforeFill = True
        '
        'frmExtraDetailAddEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 254)
        Me.Controls.Add(Me.txtMatter)
        Me.Controls.Add(Me.grdExtraDetails)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmExtraDetailAddEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Extra Details"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.pnlExtraDetail1.ResumeLayout(False)
        Me.pnlExtraDetail1.PerformLayout()
        Me.pnlExtraDetail2.ResumeLayout(False)
        Me.pnlExtraDetail2.PerformLayout()
        Me.pnlExtraDetail3.ResumeLayout(False)
        Me.pnlExtraDetail3.PerformLayout()
        Me.pnlExtraDetail4.ResumeLayout(False)
        Me.pnlExtraDetail4.PerformLayout()
        Me.pnlExtraDetail5.ResumeLayout(False)
        Me.pnlExtraDetail5.PerformLayout()
        Me.pnlExtraDetail6.ResumeLayout(False)
        Me.pnlExtraDetail6.PerformLayout()
        Me.pnlExtraDetail7.ResumeLayout(False)
        Me.pnlExtraDetail7.PerformLayout()
        Me.pnlExtraDetail8.ResumeLayout(False)
        Me.pnlExtraDetail8.PerformLayout()
        Me.pnlExtraDetail9.ResumeLayout(False)
        Me.pnlExtraDetail9.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdExtraDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTEXTRADETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientExtraFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATTEREXTRADETAILSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMatterExtraFields3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlExtraDetail1 As System.Windows.Forms.Panel
    Friend WithEvents txtExtraField1 As System.Windows.Forms.TextBox
    Friend WithEvents lblExtraField1 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnlExtraDetail9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grdExtraDetails As System.Windows.Forms.DataGridView
    Friend WithEvents DsClientExtraFields As RalriTec.dsClientExtraFields
    Friend WithEvents CLIENTEXTRADETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTEXTRADETAILSTableAdapter As RalriTec.dsClientExtraFieldsTableAdapters.CLIENTEXTRADETAILSTableAdapter
    Friend WithEvents txtMatter As System.Windows.Forms.TextBox
    Friend WithEvents DsMatterExtraFields3 As RalriTec.dsMatterExtraFields3
    Friend WithEvents MATTEREXTRADETAILSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATTEREXTRADETAILSTableAdapter As RalriTec.dsMatterExtraFields3TableAdapters.MATTEREXTRADETAILSTableAdapter
    Friend WithEvents AccountNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatterNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FIeld8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Field10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
