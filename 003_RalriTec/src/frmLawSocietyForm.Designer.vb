<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLawSocietyForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblToDateCaption = New System.Windows.Forms.Label
        Me.lblFromDateCaption = New System.Windows.Forms.Label
        Me.dteNToDate = New datebox
        Me.dteNFromDate = New datebox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.pnlEntries = New System.Windows.Forms.Panel
        Me.btnGenerate = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblToDateCaption
        '
        Me.lblToDateCaption.AutoSize = True
        Me.lblToDateCaption.Location = New System.Drawing.Point(210, 16)
        Me.lblToDateCaption.Name = "lblToDateCaption"
        Me.lblToDateCaption.Size = New System.Drawing.Size(44, 13)
        Me.lblToDateCaption.TabIndex = 84
        Me.lblToDateCaption.Text = "To date"
        '
        'lblFromDateCaption
        '
        Me.lblFromDateCaption.AutoSize = True
        Me.lblFromDateCaption.Location = New System.Drawing.Point(22, 16)
        Me.lblFromDateCaption.Name = "lblFromDateCaption"
        Me.lblFromDateCaption.Size = New System.Drawing.Size(54, 13)
        Me.lblFromDateCaption.TabIndex = 83
        Me.lblFromDateCaption.Text = "From date"
        '
        'dteNToDate
        '
        Me.dteNToDate.bValidateRange = False
        Me.dteNToDate.DateValue = New Date(2050, 1, 1, 0, 0, 0, 0)
        Me.dteNToDate.HighNull = True
        Me.dteNToDate.InitToNull = True
        Me.dteNToDate.IsNullValue = True
        Me.dteNToDate.Location = New System.Drawing.Point(256, 12)
        Me.dteNToDate.Name = "dteNToDate"
        Me.dteNToDate.Size = New System.Drawing.Size(130, 28)
        Me.dteNToDate.TabIndex = 89
        '
        'dteNFromDate
        '
        Me.dteNFromDate.bValidateRange = False
        Me.dteNFromDate.DateValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dteNFromDate.HighNull = False
        Me.dteNFromDate.InitToNull = True
        Me.dteNFromDate.IsNullValue = True
        Me.dteNFromDate.Location = New System.Drawing.Point(81, 12)
        Me.dteNFromDate.Name = "dteNFromDate"
        Me.dteNFromDate.Size = New System.Drawing.Size(130, 28)
        Me.dteNFromDate.TabIndex = 88
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(391, 12)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(120, 23)
        Me.btnCalculate.TabIndex = 5
        Me.btnCalculate.Text = "Calculate Data"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'pnlEntries
        '
        Me.pnlEntries.AutoScroll = True
        Me.pnlEntries.Location = New System.Drawing.Point(23, 52)
        Me.pnlEntries.Name = "pnlEntries"
        Me.pnlEntries.Size = New System.Drawing.Size(1070, 501)
        Me.pnlEntries.TabIndex = 6
        '
        'btnGenerate
        '
        Me.btnGenerate.Location = New System.Drawing.Point(23, 597)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(161, 23)
        Me.btnGenerate.TabIndex = 4
        Me.btnGenerate.Text = "Generate Form"
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'frmLawSocietyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1126, 832)
        Me.Controls.Add(Me.lblToDateCaption)
        Me.Controls.Add(Me.lblFromDateCaption)
        Me.Controls.Add(Me.dteNToDate)
        Me.Controls.Add(Me.dteNFromDate)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.pnlEntries)
        Me.Controls.Add(Me.btnGenerate)
        Me.Name = "frmLawSocietyForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Law Society Form"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblToDateCaption As System.Windows.Forms.Label
    Friend WithEvents lblFromDateCaption As System.Windows.Forms.Label
    Friend WithEvents dteNToDate As RalriTec.datebox
    Friend WithEvents dteNFromDate As RalriTec.datebox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents pnlEntries As System.Windows.Forms.Panel
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
End Class
