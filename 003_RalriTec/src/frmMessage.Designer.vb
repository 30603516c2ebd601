<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessage))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.picWarning = New System.Windows.Forms.PictureBox
        Me.picError = New System.Windows.Forms.PictureBox
        Me.picQuestion = New System.Windows.Forms.PictureBox
        Me.picinfo = New System.Windows.Forms.PictureBox
        Me.picfatalerror = New System.Windows.Forms.PictureBox
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblMsg = New System.Windows.Forms.Label
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.pnlOKCancButtons = New System.Windows.Forms.Panel
        Me.btnNo = New System.Windows.Forms.Button
        Me.btnYes = New System.Windows.Forms.Button
        Me.pnlOKbuttons = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuestion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picfatalerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTitle.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.pnlOKCancButtons.SuspendLayout()
        Me.pnlOKbuttons.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.picWarning)
        Me.FlowLayoutPanel1.Controls.Add(Me.picError)
        Me.FlowLayoutPanel1.Controls.Add(Me.picQuestion)
        Me.FlowLayoutPanel1.Controls.Add(Me.picinfo)
        Me.FlowLayoutPanel1.Controls.Add(Me.picfatalerror)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(75, 90)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'picWarning
        '
        Me.picWarning.Image = CType(resources.GetObject("picWarning.Image"), System.Drawing.Image)
        Me.picWarning.Location = New System.Drawing.Point(3, 3)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(75, 70)
        Me.picWarning.TabIndex = 0
        Me.picWarning.TabStop = False
        Me.picWarning.Visible = False
        '
        'picError
        '
        Me.picError.Image = CType(resources.GetObject("picError.Image"), System.Drawing.Image)
        Me.picError.Location = New System.Drawing.Point(3, 79)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(75, 70)
        Me.picError.TabIndex = 1
        Me.picError.TabStop = False
        Me.picError.Visible = False
        '
        'picQuestion
        '
        Me.picQuestion.Image = CType(resources.GetObject("picQuestion.Image"), System.Drawing.Image)
        Me.picQuestion.Location = New System.Drawing.Point(3, 155)
        Me.picQuestion.Name = "picQuestion"
        Me.picQuestion.Size = New System.Drawing.Size(75, 70)
        Me.picQuestion.TabIndex = 2
        Me.picQuestion.TabStop = False
        Me.picQuestion.Visible = False
        '
        'picinfo
        '
        Me.picinfo.Image = CType(resources.GetObject("picinfo.Image"), System.Drawing.Image)
        Me.picinfo.Location = New System.Drawing.Point(3, 231)
        Me.picinfo.Name = "picinfo"
        Me.picinfo.Size = New System.Drawing.Size(75, 70)
        Me.picinfo.TabIndex = 3
        Me.picinfo.TabStop = False
        Me.picinfo.Visible = False
        '
        'picfatalerror
        '
        Me.picfatalerror.Image = CType(resources.GetObject("picfatalerror.Image"), System.Drawing.Image)
        Me.picfatalerror.Location = New System.Drawing.Point(3, 307)
        Me.picfatalerror.Name = "picfatalerror"
        Me.picfatalerror.Size = New System.Drawing.Size(75, 70)
        Me.picfatalerror.TabIndex = 4
        Me.picfatalerror.TabStop = False
        Me.picfatalerror.Visible = False
        '
        'pnlTitle
        '
        Me.pnlTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Location = New System.Drawing.Point(87, 30)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(319, 36)
        Me.pnlTitle.TabIndex = 4
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblTitle.MaximumSize = New System.Drawing.Size(362, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(55, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Label1"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.Controls.Add(Me.lblMsg)
        Me.FlowLayoutPanel2.Controls.Add(Me.FlowLayoutPanel3)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(96, 72)
        Me.FlowLayoutPanel2.MaximumSize = New System.Drawing.Size(313, 800)
        Me.FlowLayoutPanel2.MinimumSize = New System.Drawing.Size(313, 10)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(313, 77)
        Me.FlowLayoutPanel2.TabIndex = 6
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Location = New System.Drawing.Point(3, 0)
        Me.lblMsg.MaximumSize = New System.Drawing.Size(300, 700)
        Me.lblMsg.MinimumSize = New System.Drawing.Size(300, 30)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(300, 30)
        Me.lblMsg.TabIndex = 8
        Me.lblMsg.Text = "Msg"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.pnlOKCancButtons)
        Me.FlowLayoutPanel3.Controls.Add(Me.pnlOKbuttons)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(3, 33)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(306, 40)
        Me.FlowLayoutPanel3.TabIndex = 11
        '
        'pnlOKCancButtons
        '
        Me.pnlOKCancButtons.Controls.Add(Me.btnNo)
        Me.pnlOKCancButtons.Controls.Add(Me.btnYes)
        Me.pnlOKCancButtons.Location = New System.Drawing.Point(3, 3)
        Me.pnlOKCancButtons.Name = "pnlOKCancButtons"
        Me.pnlOKCancButtons.Size = New System.Drawing.Size(307, 53)
        Me.pnlOKCancButtons.TabIndex = 10
        Me.pnlOKCancButtons.Visible = False
        '
        'btnNo
        '
        Me.btnNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.Image = CType(resources.GetObject("btnNo.Image"), System.Drawing.Image)
        Me.btnNo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNo.Location = New System.Drawing.Point(220, 0)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(84, 36)
        Me.btnNo.TabIndex = 2
        Me.btnNo.Text = "Cancel"
        Me.btnNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'btnYes
        '
        Me.btnYes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYes.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.Image = CType(resources.GetObject("btnYes.Image"), System.Drawing.Image)
        Me.btnYes.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnYes.Location = New System.Drawing.Point(154, 0)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(60, 36)
        Me.btnYes.TabIndex = 1
        Me.btnYes.Text = "OK"
        Me.btnYes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'pnlOKbuttons
        '
        Me.pnlOKbuttons.Controls.Add(Me.btnOK)
        Me.pnlOKbuttons.Location = New System.Drawing.Point(3, 62)
        Me.pnlOKbuttons.Name = "pnlOKbuttons"
        Me.pnlOKbuttons.Size = New System.Drawing.Size(307, 40)
        Me.pnlOKbuttons.TabIndex = 11
        Me.pnlOKbuttons.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(244, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 36)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(415, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximumSize = New System.Drawing.Size(421, 900)
        Me.MinimumSize = New System.Drawing.Size(421, 32)
        Me.Name = "frmMessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pribetia.NET"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuestion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picfatalerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.pnlOKCancButtons.ResumeLayout(False)
        Me.pnlOKbuttons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents picError As System.Windows.Forms.PictureBox
    Friend WithEvents picQuestion As System.Windows.Forms.PictureBox
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents picinfo As System.Windows.Forms.PictureBox
    Friend WithEvents picfatalerror As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlOKCancButtons As System.Windows.Forms.Panel
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents pnlOKbuttons As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
