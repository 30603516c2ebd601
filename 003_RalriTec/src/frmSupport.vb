Imports RalriTec.General

Public Class frmSupport

    ''' <summary>
    ''' ShowDialog is called from the constructor, so New blocks until the console is hidden or
    ''' closed. When lID is 0, only the warning appears and the form is never shown.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()

        'Check that we have a valid registration ID (we should do)
        If gobjRegistration.lID = 0 Then
            clsMessage.ShowWarning("Registration required", "In order to use the remote support console, you must be first be registered")
        Else
            Me.ShowDialog()
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer stays off while an instruction is handled, so DoEvents in WriteLog cannot
        ' start a second Tick inside this one.
        Timer1.Enabled = False

        Dim bProcessed As Boolean = clsInstructionProcessor.GetAndProcessInstruction(False)

        ' In VB, a string equals Nothing when it is empty, so empty instructions are skipped too.
        If clsInstructionProcessor.sLastInstruction <> Nothing Then
            'Check message
            If clsInstructionProcessor.sLastInstruction = "CLOSE" Then
                ' Hiding a modal form ends its ShowDialog call.
                Me.Hide()
            ElseIf clsInstructionProcessor.sLastInstruction = "CLOSEWITHMSG" Then
                'Close and show message
                Me.Hide()
                clsMessage.ShowInfo("Message from Pribetia support", clsInstructionProcessor.sLastInstructionResult)
            ElseIf clsInstructionProcessor.sLastInstruction = "GETCONSOLELOG" Then
            End If
            WriteLog("Received instruction: " & clsInstructionProcessor.sLastInstruction & " : " & clsInstructionProcessor.sLastInstructionResult, False)

        End If

        Timer1.Enabled = Me.Visible

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub frmSupport_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Timer1.Enabled = Me.Visible
    End Sub

    Private Sub frmSupport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        WriteLog("REMOTE SUPPORT CONSOLE STARTED")

        Timer1.Enabled = True

        ' If the animation file fails to load, the designer image is kept.
        Try
            PictureBox1.Image = Image.FromFile(AppDomain.CurrentDomain.BaseDirectory() & "graphics\animation3.gif")
        Catch ex As Exception

        End Try


    End Sub

    Private Sub WriteLog(ByVal sMsg As String)
        WriteLog(sMsg, True)
    End Sub

    Private Sub WriteLog(ByVal sMsg As String, ByVal bCRLF As Boolean)
        txtLog.Text += Now.ToShortDateString() & " " & Now.ToShortTimeString & " : " & sMsg & IIf(bCRLF = True, vbCrLf, "")
        clsInstructionProcessor.sConsoleLog = txtLog.Text
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
