<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatterAdd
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
        Me.lblClient = New System.Windows.Forms.Label()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.lblClientName = New System.Windows.Forms.Label()
        Me.lblMatterNo = New System.Windows.Forms.Label()
        Me.txtMatterNo = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblOurRef = New System.Windows.Forms.Label()
        Me.txtOurRef = New System.Windows.Forms.TextBox()
        Me.lblYourRef = New System.Windows.Forms.Label()
        Me.txtYourRef = New System.Windows.Forms.TextBox()
        Me.lblCreate = New System.Windows.Forms.Label()
        Me.dteCreate = New System.Windows.Forms.DateTimePicker()
        Me.lblMatterType = New System.Windows.Forms.Label()
        Me.lupMatterType = New RalriTec.ctlLookup()
        Me.lblMatterSubType = New System.Windows.Forms.Label()
        Me.lupMatterSubType = New RalriTec.ctlLookup()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.lupStaff = New RalriTec.ctlLookup()
        Me.lblCurrent1 = New System.Windows.Forms.Label()
        Me.lupCurrent1 = New RalriTec.ctlLookup()
        Me.lblCurrent2 = New System.Windows.Forms.Label()
        Me.lupCurrent2 = New RalriTec.ctlLookup()
        Me.lblDeposit1 = New System.Windows.Forms.Label()
        Me.lupDeposit1 = New RalriTec.ctlLookup()
        Me.lblDeposit2 = New System.Windows.Forms.Label()
        Me.lupDeposit2 = New RalriTec.ctlLookup()
        Me.lblComments = New System.Windows.Forms.Label()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.btnExtraDetails = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(15, 19)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(60, 13)
        Me.lblClient.TabIndex = 0
        Me.lblClient.Text = "Client"
        '
        'txtClient
        '
        Me.txtClient.Location = New System.Drawing.Point(100, 15)
        Me.txtClient.MaxLength = 10
        Me.txtClient.ReadOnly = True
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(100, 20)
        Me.txtClient.TabIndex = 1
        '
        'lblClientName
        '
        Me.lblClientName.AutoSize = True
        Me.lblClientName.Location = New System.Drawing.Point(100, 43)
        Me.lblClientName.Name = "lblClientName"
        Me.lblClientName.Size = New System.Drawing.Size(200, 13)
        Me.lblClientName.TabIndex = 2
        Me.lblClientName.Text = ""
        '
        'lblMatterNo
        '
        Me.lblMatterNo.AutoSize = True
        Me.lblMatterNo.Location = New System.Drawing.Point(15, 75)
        Me.lblMatterNo.Name = "lblMatterNo"
        Me.lblMatterNo.Size = New System.Drawing.Size(60, 13)
        Me.lblMatterNo.TabIndex = 3
        Me.lblMatterNo.Text = "Matter No"
        '
        'txtMatterNo
        '
        Me.txtMatterNo.Location = New System.Drawing.Point(100, 71)
        Me.txtMatterNo.MaxLength = 10
        Me.txtMatterNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMatterNo.Name = "txtMatterNo"
        Me.txtMatterNo.Size = New System.Drawing.Size(100, 20)
        Me.txtMatterNo.TabIndex = 4
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(15, 103)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(60, 13)
        Me.lblDescription.TabIndex = 5
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(100, 99)
        Me.txtDescription.MaxLength = 60
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(200, 20)
        Me.txtDescription.TabIndex = 6
        '
        'lblOurRef
        '
        Me.lblOurRef.AutoSize = True
        Me.lblOurRef.Location = New System.Drawing.Point(15, 131)
        Me.lblOurRef.Name = "lblOurRef"
        Me.lblOurRef.Size = New System.Drawing.Size(60, 13)
        Me.lblOurRef.TabIndex = 7
        Me.lblOurRef.Text = "Our Ref"
        '
        'txtOurRef
        '
        Me.txtOurRef.Location = New System.Drawing.Point(100, 127)
        Me.txtOurRef.MaxLength = 20
        Me.txtOurRef.Name = "txtOurRef"
        Me.txtOurRef.Size = New System.Drawing.Size(200, 20)
        Me.txtOurRef.TabIndex = 8
        '
        'lblYourRef
        '
        Me.lblYourRef.AutoSize = True
        Me.lblYourRef.Location = New System.Drawing.Point(15, 159)
        Me.lblYourRef.Name = "lblYourRef"
        Me.lblYourRef.Size = New System.Drawing.Size(60, 13)
        Me.lblYourRef.TabIndex = 9
        Me.lblYourRef.Text = "Your Ref"
        '
        'txtYourRef
        '
        Me.txtYourRef.Location = New System.Drawing.Point(100, 155)
        Me.txtYourRef.MaxLength = 20
        Me.txtYourRef.Name = "txtYourRef"
        Me.txtYourRef.Size = New System.Drawing.Size(200, 20)
        Me.txtYourRef.TabIndex = 10
        '
        'lblCreate
        '
        Me.lblCreate.AutoSize = True
        Me.lblCreate.Location = New System.Drawing.Point(15, 187)
        Me.lblCreate.Name = "lblCreate"
        Me.lblCreate.Size = New System.Drawing.Size(60, 13)
        Me.lblCreate.TabIndex = 11
        Me.lblCreate.Text = "Opened"
        '
        'dteCreate
        '
        Me.dteCreate.Location = New System.Drawing.Point(100, 183)
        Me.dteCreate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dteCreate.Name = "dteCreate"
        Me.dteCreate.Size = New System.Drawing.Size(100, 20)
        Me.dteCreate.TabIndex = 12
        '
        'lblMatterType
        '
        Me.lblMatterType.AutoSize = True
        Me.lblMatterType.Location = New System.Drawing.Point(330, 19)
        Me.lblMatterType.Name = "lblMatterType"
        Me.lblMatterType.Size = New System.Drawing.Size(60, 13)
        Me.lblMatterType.TabIndex = 13
        Me.lblMatterType.Text = "Matter Type"
        '
        'lupMatterType
        '
        Me.lupMatterType.AmountSplit = Nothing
        Me.lupMatterType.ForceSplit = False
        Me.lupMatterType.IsLocked = False
        Me.lupMatterType.IsSplit = False
        Me.lupMatterType.Location = New System.Drawing.Point(420, 15)
        Me.lupMatterType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERTYPE
        Me.lupMatterType.Name = "lupMatterType"
        Me.lupMatterType.NominalCodeSplit = Nothing
        Me.lupMatterType.ShowSplit = False
        Me.lupMatterType.Size = New System.Drawing.Size(174, 24)
        Me.lupMatterType.SplitChecksumAmount = 0.0R
        Me.lupMatterType.TabIndex = 14
        Me.lupMatterType.TextField = "[PLEASE SELECT]"
        Me.lupMatterType.Value = ""
        Me.lupMatterType.VatCodeSplit = Nothing
        '
        'lblMatterSubType
        '
        Me.lblMatterSubType.AutoSize = True
        Me.lblMatterSubType.Location = New System.Drawing.Point(330, 47)
        Me.lblMatterSubType.Name = "lblMatterSubType"
        Me.lblMatterSubType.Size = New System.Drawing.Size(60, 13)
        Me.lblMatterSubType.TabIndex = 15
        Me.lblMatterSubType.Text = "Sub Type"
        '
        'lupMatterSubType
        '
        Me.lupMatterSubType.AmountSplit = Nothing
        Me.lupMatterSubType.ForceSplit = False
        Me.lupMatterSubType.IsLocked = False
        Me.lupMatterSubType.IsSplit = False
        Me.lupMatterSubType.Location = New System.Drawing.Point(420, 43)
        Me.lupMatterSubType.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_MATTERSUBTYPE
        Me.lupMatterSubType.Name = "lupMatterSubType"
        Me.lupMatterSubType.NominalCodeSplit = Nothing
        Me.lupMatterSubType.ShowSplit = False
        Me.lupMatterSubType.Size = New System.Drawing.Size(174, 24)
        Me.lupMatterSubType.SplitChecksumAmount = 0.0R
        Me.lupMatterSubType.TabIndex = 16
        Me.lupMatterSubType.TextField = "[PLEASE SELECT]"
        Me.lupMatterSubType.Value = ""
        Me.lupMatterSubType.VatCodeSplit = Nothing
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.Location = New System.Drawing.Point(330, 75)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(60, 13)
        Me.lblStaff.TabIndex = 17
        Me.lblStaff.Text = "Fee Earner"
        '
        'lupStaff
        '
        Me.lupStaff.AmountSplit = Nothing
        Me.lupStaff.ForceSplit = False
        Me.lupStaff.IsLocked = False
        Me.lupStaff.IsSplit = False
        Me.lupStaff.Location = New System.Drawing.Point(420, 71)
        Me.lupStaff.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_FEEEARNER
        Me.lupStaff.Name = "lupStaff"
        Me.lupStaff.NominalCodeSplit = Nothing
        Me.lupStaff.ShowSplit = False
        Me.lupStaff.Size = New System.Drawing.Size(174, 24)
        Me.lupStaff.SplitChecksumAmount = 0.0R
        Me.lupStaff.TabIndex = 18
        Me.lupStaff.TextField = "[PLEASE SELECT]"
        Me.lupStaff.Value = ""
        Me.lupStaff.VatCodeSplit = Nothing
        '
        'lblCurrent1
        '
        Me.lblCurrent1.AutoSize = True
        Me.lblCurrent1.Location = New System.Drawing.Point(330, 103)
        Me.lblCurrent1.Name = "lblCurrent1"
        Me.lblCurrent1.Size = New System.Drawing.Size(60, 13)
        Me.lblCurrent1.TabIndex = 19
        Me.lblCurrent1.Text = "Current 1"
        '
        'lupCurrent1
        '
        Me.lupCurrent1.AmountSplit = Nothing
        Me.lupCurrent1.ForceSplit = False
        Me.lupCurrent1.IsLocked = False
        Me.lupCurrent1.IsSplit = False
        Me.lupCurrent1.Location = New System.Drawing.Point(420, 99)
        Me.lupCurrent1.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupCurrent1.Name = "lupCurrent1"
        Me.lupCurrent1.NominalCodeSplit = Nothing
        Me.lupCurrent1.ShowSplit = False
        Me.lupCurrent1.Size = New System.Drawing.Size(174, 24)
        Me.lupCurrent1.SplitChecksumAmount = 0.0R
        Me.lupCurrent1.TabIndex = 20
        Me.lupCurrent1.TextField = "[PLEASE SELECT]"
        Me.lupCurrent1.Value = ""
        Me.lupCurrent1.VatCodeSplit = Nothing
        '
        'lblCurrent2
        '
        Me.lblCurrent2.AutoSize = True
        Me.lblCurrent2.Location = New System.Drawing.Point(330, 131)
        Me.lblCurrent2.Name = "lblCurrent2"
        Me.lblCurrent2.Size = New System.Drawing.Size(60, 13)
        Me.lblCurrent2.TabIndex = 21
        Me.lblCurrent2.Text = "Current 2"
        '
        'lupCurrent2
        '
        Me.lupCurrent2.AmountSplit = Nothing
        Me.lupCurrent2.ForceSplit = False
        Me.lupCurrent2.IsLocked = False
        Me.lupCurrent2.IsSplit = False
        Me.lupCurrent2.Location = New System.Drawing.Point(420, 127)
        Me.lupCurrent2.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupCurrent2.Name = "lupCurrent2"
        Me.lupCurrent2.NominalCodeSplit = Nothing
        Me.lupCurrent2.ShowSplit = False
        Me.lupCurrent2.Size = New System.Drawing.Size(174, 24)
        Me.lupCurrent2.SplitChecksumAmount = 0.0R
        Me.lupCurrent2.TabIndex = 22
        Me.lupCurrent2.TextField = "[PLEASE SELECT]"
        Me.lupCurrent2.Value = ""
        Me.lupCurrent2.VatCodeSplit = Nothing
        '
        'lblDeposit1
        '
        Me.lblDeposit1.AutoSize = True
        Me.lblDeposit1.Location = New System.Drawing.Point(330, 159)
        Me.lblDeposit1.Name = "lblDeposit1"
        Me.lblDeposit1.Size = New System.Drawing.Size(60, 13)
        Me.lblDeposit1.TabIndex = 23
        Me.lblDeposit1.Text = "Deposit 1"
        '
        'lupDeposit1
        '
        Me.lupDeposit1.AmountSplit = Nothing
        Me.lupDeposit1.ForceSplit = False
        Me.lupDeposit1.IsLocked = False
        Me.lupDeposit1.IsSplit = False
        Me.lupDeposit1.Location = New System.Drawing.Point(420, 155)
        Me.lupDeposit1.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupDeposit1.Name = "lupDeposit1"
        Me.lupDeposit1.NominalCodeSplit = Nothing
        Me.lupDeposit1.ShowSplit = False
        Me.lupDeposit1.Size = New System.Drawing.Size(174, 24)
        Me.lupDeposit1.SplitChecksumAmount = 0.0R
        Me.lupDeposit1.TabIndex = 24
        Me.lupDeposit1.TextField = "[PLEASE SELECT]"
        Me.lupDeposit1.Value = ""
        Me.lupDeposit1.VatCodeSplit = Nothing
        '
        'lblDeposit2
        '
        Me.lblDeposit2.AutoSize = True
        Me.lblDeposit2.Location = New System.Drawing.Point(330, 187)
        Me.lblDeposit2.Name = "lblDeposit2"
        Me.lblDeposit2.Size = New System.Drawing.Size(60, 13)
        Me.lblDeposit2.TabIndex = 25
        Me.lblDeposit2.Text = "Deposit 2"
        '
        'lupDeposit2
        '
        Me.lupDeposit2.AmountSplit = Nothing
        Me.lupDeposit2.ForceSplit = False
        Me.lupDeposit2.IsLocked = False
        Me.lupDeposit2.IsSplit = False
        Me.lupDeposit2.Location = New System.Drawing.Point(420, 183)
        Me.lupDeposit2.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_CLIENTBANK
        Me.lupDeposit2.Name = "lupDeposit2"
        Me.lupDeposit2.NominalCodeSplit = Nothing
        Me.lupDeposit2.ShowSplit = False
        Me.lupDeposit2.Size = New System.Drawing.Size(174, 24)
        Me.lupDeposit2.SplitChecksumAmount = 0.0R
        Me.lupDeposit2.TabIndex = 26
        Me.lupDeposit2.TextField = "[PLEASE SELECT]"
        Me.lupDeposit2.Value = ""
        Me.lupDeposit2.VatCodeSplit = Nothing
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.Location = New System.Drawing.Point(15, 219)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(60, 13)
        Me.lblComments.TabIndex = 27
        Me.lblComments.Text = "Comments"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(100, 215)
        Me.txtComments.Multiline = True
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(505, 60)
        Me.txtComments.TabIndex = 28
        '
        'btnExtraDetails
        '
        Me.btnExtraDetails.Location = New System.Drawing.Point(15, 290)
        Me.btnExtraDetails.Name = "btnExtraDetails"
        Me.btnExtraDetails.Size = New System.Drawing.Size(95, 23)
        Me.btnExtraDetails.TabIndex = 29
        Me.btnExtraDetails.Text = "Extra Details..."
        Me.btnExtraDetails.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(445, 290)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 30
        Me.btnOK.Text = "Save"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(526, 290)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmMatterAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(614, 326)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnExtraDetails)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.lblComments)
        Me.Controls.Add(Me.lupDeposit2)
        Me.Controls.Add(Me.lblDeposit2)
        Me.Controls.Add(Me.lupDeposit1)
        Me.Controls.Add(Me.lblDeposit1)
        Me.Controls.Add(Me.lupCurrent2)
        Me.Controls.Add(Me.lblCurrent2)
        Me.Controls.Add(Me.lupCurrent1)
        Me.Controls.Add(Me.lblCurrent1)
        Me.Controls.Add(Me.lupStaff)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.lupMatterSubType)
        Me.Controls.Add(Me.lblMatterSubType)
        Me.Controls.Add(Me.lupMatterType)
        Me.Controls.Add(Me.lblMatterType)
        Me.Controls.Add(Me.dteCreate)
        Me.Controls.Add(Me.lblCreate)
        Me.Controls.Add(Me.txtYourRef)
        Me.Controls.Add(Me.lblYourRef)
        Me.Controls.Add(Me.txtOurRef)
        Me.Controls.Add(Me.lblOurRef)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtMatterNo)
        Me.Controls.Add(Me.lblMatterNo)
        Me.Controls.Add(Me.lblClientName)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.lblClient)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMatterAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents lblClientName As System.Windows.Forms.Label
    Friend WithEvents lblMatterNo As System.Windows.Forms.Label
    Friend WithEvents txtMatterNo As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblOurRef As System.Windows.Forms.Label
    Friend WithEvents txtOurRef As System.Windows.Forms.TextBox
    Friend WithEvents lblYourRef As System.Windows.Forms.Label
    Friend WithEvents txtYourRef As System.Windows.Forms.TextBox
    Friend WithEvents lblCreate As System.Windows.Forms.Label
    Friend WithEvents dteCreate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMatterType As System.Windows.Forms.Label
    Friend WithEvents lupMatterType As RalriTec.ctlLookup
    Friend WithEvents lblMatterSubType As System.Windows.Forms.Label
    Friend WithEvents lupMatterSubType As RalriTec.ctlLookup
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lupStaff As RalriTec.ctlLookup
    Friend WithEvents lblCurrent1 As System.Windows.Forms.Label
    Friend WithEvents lupCurrent1 As RalriTec.ctlLookup
    Friend WithEvents lblCurrent2 As System.Windows.Forms.Label
    Friend WithEvents lupCurrent2 As RalriTec.ctlLookup
    Friend WithEvents lblDeposit1 As System.Windows.Forms.Label
    Friend WithEvents lupDeposit1 As RalriTec.ctlLookup
    Friend WithEvents lblDeposit2 As System.Windows.Forms.Label
    Friend WithEvents lupDeposit2 As RalriTec.ctlLookup
    Friend WithEvents lblComments As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents btnExtraDetails As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
