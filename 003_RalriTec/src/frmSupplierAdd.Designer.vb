<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplierAdd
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
        Me.lblCode = New System.Windows.Forms.Label()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtAddress3 = New System.Windows.Forms.TextBox()
        Me.txtAddress4 = New System.Windows.Forms.TextBox()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblContact = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.lblTaxRef = New System.Windows.Forms.Label()
        Me.txtTaxRef = New System.Windows.Forms.TextBox()
        Me.lblService = New System.Windows.Forms.Label()
        Me.lupService = New RalriTec.ctlLookup()
        Me.lblVatCode = New System.Windows.Forms.Label()
        Me.lupVatCode = New RalriTec.ctlLookup()
        Me.lblAnalysis = New System.Windows.Forms.Label()
        Me.lupAnalysis = New RalriTec.ctlLookup()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(12, 19)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(110, 13)
        Me.lblCode.TabIndex = 0
        Me.lblCode.Text = "Code"
        '
        'txtCode
        '
        Me.txtCode.MaxLength = 5
        Me.txtCode.Location = New System.Drawing.Point(130, 15)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(60, 20)
        Me.txtCode.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(12, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(110, 13)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.MaxLength = 50
        Me.txtName.Location = New System.Drawing.Point(130, 45)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(300, 20)
        Me.txtName.TabIndex = 3
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(12, 79)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(110, 13)
        Me.lblAddress.TabIndex = 4
        Me.lblAddress.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.MaxLength = 50
        Me.txtAddress1.Location = New System.Drawing.Point(130, 75)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(300, 20)
        Me.txtAddress1.TabIndex = 5
        '
        'txtAddress2
        '
        Me.txtAddress2.MaxLength = 50
        Me.txtAddress2.Location = New System.Drawing.Point(130, 100)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(300, 20)
        Me.txtAddress2.TabIndex = 6
        '
        'txtAddress3
        '
        Me.txtAddress3.MaxLength = 50
        Me.txtAddress3.Location = New System.Drawing.Point(130, 125)
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(300, 20)
        Me.txtAddress3.TabIndex = 7
        '
        'txtAddress4
        '
        Me.txtAddress4.MaxLength = 50
        Me.txtAddress4.Location = New System.Drawing.Point(130, 150)
        Me.txtAddress4.Name = "txtAddress4"
        Me.txtAddress4.Size = New System.Drawing.Size(300, 20)
        Me.txtAddress4.TabIndex = 8
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Location = New System.Drawing.Point(12, 184)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(110, 13)
        Me.lblPhone.TabIndex = 9
        Me.lblPhone.Text = "Phone"
        '
        'txtPhone
        '
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Location = New System.Drawing.Point(130, 180)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(150, 20)
        Me.txtPhone.TabIndex = 10
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(12, 214)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(110, 13)
        Me.lblFax.TabIndex = 11
        Me.lblFax.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.MaxLength = 20
        Me.txtFax.Location = New System.Drawing.Point(130, 210)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(150, 20)
        Me.txtFax.TabIndex = 12
        '
        'lblContact
        '
        Me.lblContact.AutoSize = True
        Me.lblContact.Location = New System.Drawing.Point(12, 244)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(110, 13)
        Me.lblContact.TabIndex = 13
        Me.lblContact.Text = "Contact"
        '
        'txtContact
        '
        Me.txtContact.MaxLength = 50
        Me.txtContact.Location = New System.Drawing.Point(130, 240)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(300, 20)
        Me.txtContact.TabIndex = 14
        '
        'lblTaxRef
        '
        Me.lblTaxRef.AutoSize = True
        Me.lblTaxRef.Location = New System.Drawing.Point(12, 274)
        Me.lblTaxRef.Name = "lblTaxRef"
        Me.lblTaxRef.Size = New System.Drawing.Size(110, 13)
        Me.lblTaxRef.TabIndex = 15
        Me.lblTaxRef.Text = "Tax Ref"
        '
        'txtTaxRef
        '
        Me.txtTaxRef.MaxLength = 20
        Me.txtTaxRef.Location = New System.Drawing.Point(130, 270)
        Me.txtTaxRef.Name = "txtTaxRef"
        Me.txtTaxRef.Size = New System.Drawing.Size(150, 20)
        Me.txtTaxRef.TabIndex = 16
        '
        'lblService
        '
        Me.lblService.AutoSize = True
        Me.lblService.Location = New System.Drawing.Point(12, 304)
        Me.lblService.Name = "lblService"
        Me.lblService.Size = New System.Drawing.Size(110, 13)
        Me.lblService.TabIndex = 17
        Me.lblService.Text = "Service"
        '
        'lupService
        '
        Me.lupService.AmountSplit = Nothing
        Me.lupService.ForceSplit = False
        Me.lupService.IsLocked = False
        Me.lupService.IsSplit = False
        Me.lupService.Location = New System.Drawing.Point(130, 300)
        Me.lupService.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_THIRDPARTY
        Me.lupService.Name = "lupService"
        Me.lupService.NominalCodeSplit = Nothing
        Me.lupService.ShowSplit = False
        Me.lupService.Size = New System.Drawing.Size(300, 25)
        Me.lupService.SplitChecksumAmount = 0.0R
        Me.lupService.TabIndex = 18
        Me.lupService.TextField = "[PLEASE SELECT]"
        '
        'lblVatCode
        '
        Me.lblVatCode.AutoSize = True
        Me.lblVatCode.Location = New System.Drawing.Point(12, 334)
        Me.lblVatCode.Name = "lblVatCode"
        Me.lblVatCode.Size = New System.Drawing.Size(110, 13)
        Me.lblVatCode.TabIndex = 19
        Me.lblVatCode.Text = "VAT Code"
        '
        'lupVatCode
        '
        Me.lupVatCode.AmountSplit = Nothing
        Me.lupVatCode.ForceSplit = False
        Me.lupVatCode.IsLocked = False
        Me.lupVatCode.IsSplit = False
        Me.lupVatCode.Location = New System.Drawing.Point(130, 330)
        Me.lupVatCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
        Me.lupVatCode.Name = "lupVatCode"
        Me.lupVatCode.NominalCodeSplit = Nothing
        Me.lupVatCode.ShowSplit = False
        Me.lupVatCode.Size = New System.Drawing.Size(300, 25)
        Me.lupVatCode.SplitChecksumAmount = 0.0R
        Me.lupVatCode.TabIndex = 20
        Me.lupVatCode.TextField = "[PLEASE SELECT]"
        '
        'lblAnalysis
        '
        Me.lblAnalysis.AutoSize = True
        Me.lblAnalysis.Location = New System.Drawing.Point(12, 364)
        Me.lblAnalysis.Name = "lblAnalysis"
        Me.lblAnalysis.Size = New System.Drawing.Size(110, 13)
        Me.lblAnalysis.TabIndex = 21
        Me.lblAnalysis.Text = "Analysis"
        '
        'lupAnalysis
        '
        Me.lupAnalysis.AmountSplit = Nothing
        Me.lupAnalysis.ForceSplit = False
        Me.lupAnalysis.IsLocked = False
        Me.lupAnalysis.IsSplit = False
        Me.lupAnalysis.Location = New System.Drawing.Point(130, 360)
        Me.lupAnalysis.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupAnalysis.Name = "lupAnalysis"
        Me.lupAnalysis.NominalCodeSplit = Nothing
        Me.lupAnalysis.ShowSplit = False
        Me.lupAnalysis.Size = New System.Drawing.Size(300, 25)
        Me.lupAnalysis.SplitChecksumAmount = 0.0R
        Me.lupAnalysis.TabIndex = 22
        Me.lupAnalysis.TextField = "[PLEASE SELECT]"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(280, 410)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(370, 410)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmSupplierAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(460, 460)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lupAnalysis)
        Me.Controls.Add(Me.lblAnalysis)
        Me.Controls.Add(Me.lupVatCode)
        Me.Controls.Add(Me.lblVatCode)
        Me.Controls.Add(Me.lupService)
        Me.Controls.Add(Me.lblService)
        Me.Controls.Add(Me.txtTaxRef)
        Me.Controls.Add(Me.lblTaxRef)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtAddress4)
        Me.Controls.Add(Me.txtAddress3)
        Me.Controls.Add(Me.txtAddress2)
        Me.Controls.Add(Me.txtAddress1)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.lblCode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSupplierAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Supplier"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress4 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxRef As System.Windows.Forms.Label
    Friend WithEvents txtTaxRef As System.Windows.Forms.TextBox
    Friend WithEvents lblService As System.Windows.Forms.Label
    Friend WithEvents lupService As RalriTec.ctlLookup
    Friend WithEvents lblVatCode As System.Windows.Forms.Label
    Friend WithEvents lupVatCode As RalriTec.ctlLookup
    Friend WithEvents lblAnalysis As System.Windows.Forms.Label
    Friend WithEvents lupAnalysis As RalriTec.ctlLookup
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
