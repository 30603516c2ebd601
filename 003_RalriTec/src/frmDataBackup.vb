''' <summary>
''' Takes a data backup and can also send it, reporting progress and the outcome. The constructor
''' proposes a timestamped name, disables sending when the registration id is 0, and shows the form
''' modally. The Backup click builds a clsDataBackup from the name and comments, hides the dialog,
''' and runs TakeBackup and then, if chosen, SendBackup, each behind a new frmProgress. The
''' WithEvents fields route the backup's progress events to the current progress window, and that
''' window's DoCancel cancels the backup and sets bCancelled, which is read only after sending.
''' </summary>
Public Class frmDataBackup
    Private WithEvents objDataBackup As clsDataBackup
    Private WithEvents objProgress As frmProgress
    Private bCancelled As Boolean

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim nnow As Date = Now

        ' Builds year, two-digit month and day, a dash, then the short time with colons removed,
        ' so month 3 becomes "03"; the time part follows the current culture's short time format.
        txtBackupName.Text = nnow.Year & nnow.Month.ToString.PadLeft(2, "0"c) & nnow.Day.ToString.PadLeft(2, "0"c) & "-" & Now.ToShortTimeString.Replace(":", "")

        ' A registration id of 0 disables sending; the comment fields stay disabled because
        ' chkSend can no longer be toggled to enable them.
        If gobjRegistration.lID = 0 Then
            chkSend.Enabled = False
            lblComments.Enabled = False
            txtComments.Enabled = False
        End If

        ' Because ShowDialog is called here, New does not return until the dialog is closed or
        ' hidden.
        Me.ShowDialog()
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Dim bBackupSuccess As Boolean
        Dim objMessage As frmMessage

        ' Each click creates a new backup object; assigning it to the WithEvents field attaches
        ' the progress handlers to it.
        objDataBackup = New clsDataBackup(txtBackupName.Text, txtComments.Text)

        ' Hiding and pumping messages first clears the dialog from the screen before the long
        ' backup starts. The DialogResult ends ShowDialog as Hide does on Windows; under Mono
        ' Hide alone leaves the main window disabled.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
        Application.DoEvents()

        ' Stored in the WithEvents field so DoCancel and the progress forwarding reach this
        ' window.
        objProgress = New frmProgress("Taking Pribetia.NET Backup...")

        ' Take a dataBACKUP
        '------------------
        bBackupSuccess = objDataBackup.TakeBackup

        objProgress.Dispose()

        If bBackupSuccess Then

            ' Data backup OK, check if we are sending the backup
            If chkSend.Checked Then
                ' dataBACKUP sending is checked, send databackup
                '-------------------------------------------------
                objProgress = New frmProgress("Sending Pribetia.NET backup to Pribetia.com...")

                ' Send dataBACKUP
                '----------------
                bBackupSuccess = objDataBackup.SendBackup(txtComments.Text)

                objProgress.Dispose()
                ' Pumping messages here lets a cancel request that is already queued run
                ' objProgress_DoCancel before bCancelled is checked.
                Application.DoEvents()

                ' Check for cancellation
                '-----------------------
                If bCancelled Then
                    ' Cancelled
                    '----------
                    objMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_WARNING, "Pribetia.NET Data Backup FAILED", "The Pribetia.NET databackup backup was CANCELLED.")
                    ' Only the send step checks for cancellation; a cancelled backup shows the
                    ' warning and skips the result messages.
                    Exit Sub
                End If

                ' bBackupSuccess now holds the result of SendBackup, not of TakeBackup.
                If bBackupSuccess Then
                    objMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_INFO, "Pribetia.NET Data Backup Complete", "A current databackup of your Pribetia.NET data has been stored and sent to Pribetia.com.")
                Else
                    objMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_WARNING, "Pribetia.NET Data Backup FAILED", "A databackup of your Pribetia.NET data could not be sent to PribeTia.com, please try again later.")
                End If

            Else
                ' Data backup created, but not sent
                '----------------------------------
                objMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_INFO, "Pribetia.NET Data Backup Complete", "A current databackup of your Pribetia.NET data has been stored on your system.")
            End If
        Else
            ' Data backup FAILED
            '-------------------
            objMessage = New frmMessage(frmMessage.enumMESSAGETYPE.enumMESSAGETYPE_WARNING, "Pribetia.NET Data Backup FAILED", "A databackup of your Pribetia.NET data could not be created successfully.")

        End If

    End Sub

    Private Sub objDataBackup_SetProgressMessage(ByVal sMsg As String) Handles objDataBackup.SetProgressMessage
        If Not objProgress Is Nothing Then
            objProgress.SetProgressMessage(sMsg)
        End If
    End Sub

    Private Sub objDataBackup_UpdateProgress(ByVal fProgress As Double) Handles objDataBackup.UpdateProgress
        If Not objProgress Is Nothing Then
            ' CInt rounds to the nearest integer and rounds halves to even, so 42.5 becomes 42 and
            ' 43.5 becomes 44.
            objProgress.SetProgress(CInt(fProgress))
        End If
    End Sub

    Private Sub chkSend_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSend.CheckedChanged
        ' Keeps the comment label and box enabled only while sending is checked.
        lblComments.Enabled = chkSend.Checked
        txtComments.Enabled = chkSend.Checked
    End Sub

    Private Sub objProgress_DoCancel() Handles objProgress.DoCancel
        ' Closes the progress window, asks the backup to stop, records the cancellation for
        ' btnBackup_Click, and then hides the dialog.
        Call objProgress.Dispose()
        If objDataBackup IsNot Nothing Then
            Call objDataBackup.DoCancel()
        End If
        bCancelled = True

        Me.Hide()
    End Sub

    Private Sub frmDataBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
