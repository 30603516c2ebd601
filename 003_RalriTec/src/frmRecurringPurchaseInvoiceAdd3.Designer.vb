Namespace RalriTecClasses

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecurringPurchaseInvoiceAdd3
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
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblRefNo = New System.Windows.Forms.Label()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.lblSupplier = New System.Windows.Forms.Label()
        Me.lupSupplier = New RalriTec.ctlLookup()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.dteStart = New System.Windows.Forms.DateTimePicker()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.nudInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblIterations = New System.Windows.Forms.Label()
        Me.nudIterations = New System.Windows.Forms.NumericUpDown()
        Me.lblAnalysis = New System.Windows.Forms.Label()
        Me.lupAnalysis = New RalriTec.ctlLookup()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.curAmount = New RalriTec.ctlCurrencyBox()
        Me.lblVatCode = New System.Windows.Forms.Label()
        Me.lupVatCode = New RalriTec.ctlLookup()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.txtDetail1 = New System.Windows.Forms.TextBox()
        Me.txtDetail2 = New System.Windows.Forms.TextBox()
        Me.txtDetail3 = New System.Windows.Forms.TextBox()
        Me.txtDetail4 = New System.Windows.Forms.TextBox()
        Me.txtDetail5 = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIterations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(12, 19)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(110, 13)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Location = New System.Drawing.Point(130, 15)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(300, 20)
        Me.txtDescription.TabIndex = 1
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
        'lblSupplier
        '
        Me.lblSupplier.AutoSize = True
        Me.lblSupplier.Location = New System.Drawing.Point(12, 79)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(110, 13)
        Me.lblSupplier.TabIndex = 4
        Me.lblSupplier.Text = "Supplier"
        '
        'lupSupplier
        '
        Me.lupSupplier.AmountSplit = Nothing
        Me.lupSupplier.ForceSplit = False
        Me.lupSupplier.IsLocked = False
        Me.lupSupplier.IsSplit = False
        Me.lupSupplier.Location = New System.Drawing.Point(130, 75)
        Me.lupSupplier.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_SUPPLIER
        Me.lupSupplier.Name = "lupSupplier"
        Me.lupSupplier.NominalCodeSplit = Nothing
        Me.lupSupplier.ShowSplit = False
        Me.lupSupplier.Size = New System.Drawing.Size(300, 25)
        Me.lupSupplier.SplitChecksumAmount = 0.0R
        Me.lupSupplier.TabIndex = 5
        Me.lupSupplier.TextField = "[PLEASE SELECT]"
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(12, 109)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(110, 13)
        Me.lblStart.TabIndex = 6
        Me.lblStart.Text = "Start Date"
        '
        'dteStart
        '
        Me.dteStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteStart.Location = New System.Drawing.Point(130, 105)
        Me.dteStart.Name = "dteStart"
        Me.dteStart.Size = New System.Drawing.Size(110, 20)
        Me.dteStart.TabIndex = 7
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Location = New System.Drawing.Point(12, 139)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(110, 13)
        Me.lblInterval.TabIndex = 8
        Me.lblInterval.Text = "Interval (months)"
        '
        'nudInterval
        '
        Me.nudInterval.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudInterval.Location = New System.Drawing.Point(130, 135)
        Me.nudInterval.Name = "nudInterval"
        Me.nudInterval.Size = New System.Drawing.Size(60, 20)
        Me.nudInterval.TabIndex = 9
        Me.nudInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblIterations
        '
        Me.lblIterations.AutoSize = True
        Me.lblIterations.Location = New System.Drawing.Point(12, 169)
        Me.lblIterations.Name = "lblIterations"
        Me.lblIterations.Size = New System.Drawing.Size(110, 13)
        Me.lblIterations.TabIndex = 10
        Me.lblIterations.Text = "Iterations"
        '
        'nudIterations
        '
        Me.nudIterations.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudIterations.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudIterations.Location = New System.Drawing.Point(130, 165)
        Me.nudIterations.Name = "nudIterations"
        Me.nudIterations.Size = New System.Drawing.Size(60, 20)
        Me.nudIterations.TabIndex = 11
        Me.nudIterations.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'lblAnalysis
        '
        Me.lblAnalysis.AutoSize = True
        Me.lblAnalysis.Location = New System.Drawing.Point(12, 199)
        Me.lblAnalysis.Name = "lblAnalysis"
        Me.lblAnalysis.Size = New System.Drawing.Size(110, 13)
        Me.lblAnalysis.TabIndex = 12
        Me.lblAnalysis.Text = "Analysis"
        '
        'lupAnalysis
        '
        Me.lupAnalysis.AmountSplit = Nothing
        Me.lupAnalysis.ForceSplit = False
        Me.lupAnalysis.IsLocked = False
        Me.lupAnalysis.IsSplit = False
        Me.lupAnalysis.Location = New System.Drawing.Point(130, 195)
        Me.lupAnalysis.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_NOMINALCODE
        Me.lupAnalysis.Name = "lupAnalysis"
        Me.lupAnalysis.NominalCodeSplit = Nothing
        Me.lupAnalysis.ShowSplit = False
        Me.lupAnalysis.Size = New System.Drawing.Size(300, 25)
        Me.lupAnalysis.SplitChecksumAmount = 0.0R
        Me.lupAnalysis.TabIndex = 13
        Me.lupAnalysis.TextField = "[PLEASE SELECT]"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(12, 229)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblAmount.TabIndex = 14
        Me.lblAmount.Text = "Net Amount"
        '
        'curAmount
        '
        Me.curAmount.bNudgeFix = False
        Me.curAmount.IsReadOnly = False
        Me.curAmount.Location = New System.Drawing.Point(130, 225)
        Me.curAmount.Name = "curAmount"
        Me.curAmount.Size = New System.Drawing.Size(120, 20)
        Me.curAmount.TabIndex = 15
        Me.curAmount.Value = 0.0R
        '
        'lblVatCode
        '
        Me.lblVatCode.AutoSize = True
        Me.lblVatCode.Location = New System.Drawing.Point(12, 259)
        Me.lblVatCode.Name = "lblVatCode"
        Me.lblVatCode.Size = New System.Drawing.Size(110, 13)
        Me.lblVatCode.TabIndex = 16
        Me.lblVatCode.Text = "VAT Code"
        '
        'lupVatCode
        '
        Me.lupVatCode.AmountSplit = Nothing
        Me.lupVatCode.ForceSplit = False
        Me.lupVatCode.IsLocked = False
        Me.lupVatCode.IsSplit = False
        Me.lupVatCode.Location = New System.Drawing.Point(130, 255)
        Me.lupVatCode.LookupGroup = RalriTec.ctlLookup.enumLookupGroup.LOOKUPGROUP_VATCODE
        Me.lupVatCode.Name = "lupVatCode"
        Me.lupVatCode.NominalCodeSplit = Nothing
        Me.lupVatCode.ShowSplit = False
        Me.lupVatCode.Size = New System.Drawing.Size(300, 25)
        Me.lupVatCode.SplitChecksumAmount = 0.0R
        Me.lupVatCode.TabIndex = 17
        Me.lupVatCode.TextField = "[PLEASE SELECT]"
        '
        'lblDetail
        '
        Me.lblDetail.AutoSize = True
        Me.lblDetail.Location = New System.Drawing.Point(12, 289)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(110, 13)
        Me.lblDetail.TabIndex = 18
        Me.lblDetail.Text = "Details"
        '
        'txtDetail1
        '
        Me.txtDetail1.MaxLength = 50
        Me.txtDetail1.Location = New System.Drawing.Point(130, 285)
        Me.txtDetail1.Name = "txtDetail1"
        Me.txtDetail1.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail1.TabIndex = 19
        '
        'txtDetail2
        '
        Me.txtDetail2.MaxLength = 50
        Me.txtDetail2.Location = New System.Drawing.Point(130, 310)
        Me.txtDetail2.Name = "txtDetail2"
        Me.txtDetail2.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail2.TabIndex = 20
        '
        'txtDetail3
        '
        Me.txtDetail3.MaxLength = 50
        Me.txtDetail3.Location = New System.Drawing.Point(130, 335)
        Me.txtDetail3.Name = "txtDetail3"
        Me.txtDetail3.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail3.TabIndex = 21
        '
        'txtDetail4
        '
        Me.txtDetail4.MaxLength = 50
        Me.txtDetail4.Location = New System.Drawing.Point(130, 360)
        Me.txtDetail4.Name = "txtDetail4"
        Me.txtDetail4.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail4.TabIndex = 22
        '
        'txtDetail5
        '
        Me.txtDetail5.MaxLength = 50
        Me.txtDetail5.Location = New System.Drawing.Point(130, 385)
        Me.txtDetail5.Name = "txtDetail5"
        Me.txtDetail5.Size = New System.Drawing.Size(300, 20)
        Me.txtDetail5.TabIndex = 23
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(340, 430)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(430, 430)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmRecurringPurchaseInvoiceAdd3
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(520, 470)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDetail5)
        Me.Controls.Add(Me.txtDetail4)
        Me.Controls.Add(Me.txtDetail3)
        Me.Controls.Add(Me.txtDetail2)
        Me.Controls.Add(Me.txtDetail1)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lupVatCode)
        Me.Controls.Add(Me.lblVatCode)
        Me.Controls.Add(Me.curAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lupAnalysis)
        Me.Controls.Add(Me.lblAnalysis)
        Me.Controls.Add(Me.nudIterations)
        Me.Controls.Add(Me.lblIterations)
        Me.Controls.Add(Me.nudInterval)
        Me.Controls.Add(Me.lblInterval)
        Me.Controls.Add(Me.dteStart)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lupSupplier)
        Me.Controls.Add(Me.lblSupplier)
        Me.Controls.Add(Me.txtRefNo)
        Me.Controls.Add(Me.lblRefNo)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRecurringPurchaseInvoiceAdd3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recurring Purchase Invoice"
        CType(Me.nudInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIterations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblRefNo As System.Windows.Forms.Label
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents lupSupplier As RalriTec.ctlLookup
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents dteStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents nudInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIterations As System.Windows.Forms.Label
    Friend WithEvents nudIterations As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnalysis As System.Windows.Forms.Label
    Friend WithEvents lupAnalysis As RalriTec.ctlLookup
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents curAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents lblVatCode As System.Windows.Forms.Label
    Friend WithEvents lupVatCode As RalriTec.ctlLookup
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents txtDetail1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetail5 As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class

End Namespace
