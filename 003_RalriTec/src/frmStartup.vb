Option Strict Off

Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO.Directory

Imports RalriTec.clsMessage
Public Class frmStartup

#Region "Member Variables"
    Private WithEvents objfrmLicence As frmLicence
    Private objfrmRegistration As frmRegistration
#End Region

    Private Sub frmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim bUpdated As Boolean = False
        Dim bLaunchRequired As Boolean = False

        General.Initialize(Application.StartupPath)
        If gobjStartUpUpdateManager Is Nothing Then
            gobjStartUpUpdateManager = New clsStartupUpdateManager
        End If

        ' Moved on the back of the changes to a two part main process startup.
        '------------------------------------------------------------------------------------------------------------------------------------------------
        bLaunchRequired = gobjStartUpUpdateManager.isStartupUpdatesRequired
        ' Comparing a String to Nothing with = is also true for an empty string, so a blank master
        ' folder skips the update check just as an unset one does.
        If Not gobjConfigSettings.bFullInstall AndAlso Not gobjConfigSettings.sMasterDir = Nothing Then
            ' We now know that there is a master directory set. 
            ' Compare the master version with the client version, then
            ' copy New RalriTec Main (Pre Wrapper)
            If isClientUpdateRequired() AndAlso copyPrinoLin(gobjConfigSettings.sMasterDir) Then
                ' Master is different. Run the startup updates.
                bUpdated = True
            End If
        End If

        ' We have updates to run
        If bLaunchRequired Or bUpdated Then
            ' Relaunch the application as the RALRITEC MAIN Application
            Dim proc As New Process()
            Dim procStartInfo As New ProcessStartInfo()
            With procStartInfo
                .UseShellExecute = True
                .FileName = "PrinoLin.exe"
                .WindowStyle = ProcessWindowStyle.Normal ' Not minimized... has to run as Administrator...
                ' The runas verb asks for elevation and only applies with UseShellExecute True; if
                ' the user refuses the prompt, Process.Start throws a Win32Exception.
                .Verb = "runas"
            End With

            Try
                proc = Process.Start(procStartInfo)
            Catch ex As System.ComponentModel.Win32Exception
                ' Elevation was refused; no new process was started.
            End Try

            'End the prelauncher process
            Application.ExitThread()
            Exit Sub
        End If

        ' Check that the remote server has a current release
        If Not gobjConfigSettings.bFullInstall Then
            Dim sError As String = validateRemoteServerRelease()
            If Not String.IsNullOrEmpty(sError) Then
                MsgBox(sError)
                ' Environment.Exit ends the process at once with code 0; no later startup step
                ' runs.
                Environment.Exit(0)
            End If
        End If

        Dim sMessage As String = loadAndValidateVersion()

        If Not String.IsNullOrEmpty(sMessage) Then
            ' Button2 is No, so pressing Enter on the warning exits rather than continuing with a
            ' mismatched version.
            Dim vbstyle As MessageBoxDefaultButton = MessageBoxDefaultButton.Button2
            Dim iresult As DialogResult = MessageBox.Show(sMessage, "Warning: Version Mismatch!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, vbstyle)
            ' Any answer but Yes, including closing the box, ends the process.
            If iresult <> Windows.Forms.DialogResult.Yes Then
                Environment.Exit(0)
            End If
        End If

        ' APPLY START UP UPDATES
        If applyStartupUpdates("App") Then
            ' Application.Restart shuts down this instance and starts a new one with the same
            ' command line.
            MsgBox("RalriTec will restart to complete upgrade.")

            ' Relaunch the application. We have completed the sequence's startup updates.
            Application.Restart()
            Exit Sub

        End If

        ' CREATE LOCAL FUNCTION OBJECTS
        '---------------------------------------------------------------------------------------------------------------------
        gobjGlobalFunctions = New clsGlobalFunctions
        gobjModuleManager = New clsModuleManager

        ' LOAD LICENCE INFORMATION
        '----------------------------------------------------------------------------------------------------------------------------
        gobjRegistration = New clsRegistration

        ' LOAD CLIENT REGISTRATION
        gobjLicence = New clsLicence
        bUpdated = gobjRegistration.Load()
        ' LOAD SAVED LICENCE INFORMATION
        If gobjLicence.Load() = False Then
            ' NO LICENCE AVAILABLE
            If gobjLicence.dIssue = Nothing Then
                ' MUST BE IN DEMO MODE
                gobjLicence.dIssue = Today()
                ' Demo period is 30 calendar days counted from the issue date, which is today.
                gobjLicence.dExpiry = DateAdd(DateInterval.Day, 30, gobjLicence.dIssue)
                bUpdated = gobjLicence.Save

            Else
                ' INVALID LICENCE RECORD - REQUEST NEW LICENCE
                objfrmRegistration = New frmRegistration(frmRegistration.enumSTATUS.enumSTATUS_LICENCE_INVALID)
                If objfrmRegistration.DialogResult = Windows.Forms.DialogResult.Cancel Then Application.Exit()

            End If
        End If

        ' SET AVAILABLE MODULES BASED ON LICENCE INFORMATION
        '-------------------------------------------------------------------------------------------------------------------------------------
        bUpdated = gobjModuleManager.SetEnabledModules(gobjLicence.sModules)

        ' LOAD SYSTEM SETTINGS
        '--------------------------------------------------------------------------------------------------------------------------------
        gobjSystemSettings = New clsSystemSettings
        ' MinDate is set first while MaxDate still holds its default; a PERIODSTART later than
        ' PERIODEND makes the next line throw ArgumentOutOfRangeException.
        DateTimePicker1.MinDate = gobjSystemSettings.Item("PERIODSTART").DateValue
        DateTimePicker1.MaxDate = gobjSystemSettings.Item("PERIODEND").DateValue

        ' SETUP NOMINAL CODES
        bUpdated = GetNominalCodes()
        '------------------------------------------------------------------------------------------------------------------------------------

    End Sub


    Private Sub DoDataBinding(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' The date is stored before credentials are checked, so a failed login still leaves it in
        ' gobjSystemSettings.
        If Datebox1.IsNullValue = False Then
            gobjSystemSettings.dTransactionDate = Datebox1.DateValue
        Else
            clsMessage.ShowError("Transaction date must be selected!", "")
            Exit Sub
        End If

        If dbValidateLogin(lupUser.Value, txtPassword.Text) = True Then
            ' CHECK LICENCE EXPIRY
            If Year(gobjLicence.dExpiry) > 1000 And DateDiff(DateInterval.Day, Today(), gobjLicence.dExpiry, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) < 21 Then
                ' Year above 1000 skips an unset expiry, whose year is 1. DateDiff counts whole
                ' days from today, so an expiry 10 days ahead (10 < 21) or already past (negative)
                ' warns, while 25 days ahead does not.
                clsMessage.ShowInfo("Licence due for renewal", "This installation of Pribetia.NET is using a licence that will expire on " & Format(gobjLicence.dExpiry, "d") & "." & vbCrLf & vbCrLf & _
                    "Please register to obtain a new licence from Pribetia Software.")

            End If
            gobjUser = New clsUser(lupUser.Value)
            Dim ofrm As MDIMain = New MDIMain(Me)

            ' Hidden rather than closed, so this form stays alive while MDIMain runs; btnCancel
            ' hides it and then calls Application.Exit.
            Me.Hide()
        Else
            clsMessage.ShowWarning("Invalid login credentials", "The login details you have provided are not recognised. Please try again")
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Hide()
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Compares four fixed files by UTC write time. sMaster is joined without a separator, so it
    ''' must already end in a backslash.
    ''' </summary>
    Private Function isClientUpdateRequired(ByVal sMaster As String) As Boolean
        Dim sSourceFile As String
        Dim sDestinationFile As String

        sSourceFile = sMaster & "RalriTec.exe"
        sDestinationFile = Application.StartupPath & "\RalriTec.exe"
        Dim dMasterUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSourceFile).LastWriteTimeUtc
        Dim dClientUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestinationFile).LastWriteTimeUtc

        Dim sSourceMainFile As String
        Dim sDestinationMainFile As String
        sSourceMainFile = sMaster & "PrinoLin.exe"
        sDestinationMainFile = Application.StartupPath & "\PrinoLin.exe"
        Dim dMasterMainUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSourceMainFile).LastWriteTimeUtc
        Dim dClientMainUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestinationMainFile).LastWriteTimeUtc

        Dim sSourceReportsLibFile As String
        Dim sDestinationReportsLibFile As String
        sSourceReportsLibFile = sMaster & "ReportsLib.dll"
        sDestinationReportsLibFile = Application.StartupPath & "\ReportsLib.dll"
        Dim dMasterReportsLibUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSourceReportsLibFile).LastWriteTimeUtc
        Dim dClientReportsLibUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestinationReportsLibFile).LastWriteTimeUtc

        Dim sSourceNetLibFile As String
        Dim sDestinationNetLibFile As String
        sSourceNetLibFile = sMaster & "EvsaRo.dll"
        sDestinationNetLibFile = Application.StartupPath & "\EvsaRo.dll"
        Dim dMasterNetLibUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSourceNetLibFile).LastWriteTimeUtc
        Dim dClientNetLibUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestinationNetLibFile).LastWriteTimeUtc


        ' If any one of the above files aren't the same 
        If (dMasterUpdated <> dClientUpdated) Or (dMasterMainUpdated <> dClientMainUpdated) Or (dMasterReportsLibUpdated <> dClientReportsLibUpdated) Or (dMasterNetLibUpdated <> dClientNetLibUpdated) Then
            ' A difference in either direction counts, so an older master file also triggers an
            ' update.
            Return True
        End If

        Return False
    End Function

    Private Function copyPrinoLin(ByVal sMaster As String) As Boolean

        ' Note: should never be false -> unless user deleted the file from the working directory.
        If File.Exists(Application.StartupPath & "\RalriTecPre.exe") Then

            ' Compare modified file time stamps
            Dim sSourceFile As String
            Dim sDestinationFile As String

            sSourceFile = sMaster & "PrinoLin.exe"
            sDestinationFile = Application.StartupPath & "\PrinoLin.exe"
            Dim dMasterUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSourceFile).LastWriteTimeUtc
            Dim dClientUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestinationFile).LastWriteTimeUtc


            ' If file is difference copy new version of App to working directory
            If dMasterUpdated <> dClientUpdated Then
                Try
                    File.Copy(sSourceFile, sDestinationFile, True)
                Catch ex As Exception
                    ' A failed copy returns False, so the caller does not set bUpdated from this
                    ' branch.
                    Return False
                End Try
            End If
        End If

        ' We return true because even though the App.exe hasn't been copied, 
        '   one already exists in the working directory.

        Return True
    End Function

    Private Function verifyMasterFiles(ByVal sManifest As String) As Boolean
        Dim doc As XmlDocument = New XmlDocument()
        Dim node As XmlNode
        Dim sFileName As String
        Dim sMasterFolder As String
         
        ' Verify that all the required files are in the master folder
        '----------------------------------------------------------------------------------------------------------------
        sMasterFolder = gobjConfigSettings.sMasterDir
        sMasterFolder &= IIf(sMasterFolder.EndsWith("\"), "", "\")
        sFileName = sMasterFolder & sManifest

        ' Check manifest file exists, otherwise the folder info is incorrect
        If Not File.Exists(sFileName) Then
            Return False
        End If

        ' LOAD MANIFEST
        '-------------------------------------------------------------------------------------------------------------------------------
        ' check file exists in master directory
        Try
            ' Any load or parse error of the manifest ends in the Catch and returns False.
            doc.Load(sFileName)
            ' GetElementsByTagName matches File elements at any depth. A manifest with none passes
            ' here, and isClientUpdateRequired then has nothing to compare and returns False.
            Dim nodes As XmlNodeList = doc.GetElementsByTagName("File")
            Dim sFileNameToCopy As String
            Dim RelativeDir As String
            For Each node In nodes
                ' A File element without a FileName attribute throws here, and the Catch turns
                ' that into False.
                sFileNameToCopy = node.Attributes.Item("FileName").Value
                If node.Attributes.Item("RelativeDir") IsNot Nothing Then
                    RelativeDir = node.Attributes.Item("RelativeDir").Value
                Else
                    RelativeDir = Nothing
                End If

                If Not File.Exists(sMasterFolder & RelativeDir & sFileNameToCopy) Then
                    Return False
                End If
            Next

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Version supporting multiple relative folder.
    ''' Compares sub folder path.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function isClientUpdateRequired() As Boolean

        Dim bMasterExists As Boolean
        Dim bClientExists As Boolean
        Dim doc As XmlDocument
        Dim node As XmlNode

        Const MANIFEST_FILE As String = "clnt_manifest_v2.xml"
        Dim sSourceFile As String
        Dim sDestinationFile As String
        Dim sFileName As String
         
        ' Verify that all the required files are in the master folder
        '----------------------------------------------------------------------------------------------------------------
        bMasterExists = verifyMasterFiles(MANIFEST_FILE)

        ' A missing manifest, or a listed file missing from the master, stops here with False, so
        ' an incomplete master never triggers a copy or relaunch.
        If Not bMasterExists Then Return False

        ' If we get to this point then execute check of file latest modified date and time against 
        ' Client files in working folder.
        '-------------------------------------------------------------------------------------------------------------------
        ' LOAD MANIFEST
        doc = New XmlDocument()

        sSourceFile = gobjConfigSettings.sMasterDir
        sDestinationFile = Application.StartupPath

        ' Both roots end in a backslash so manifest parts can be joined directly; RelativeDir must
        ' carry its own trailing backslash. Example: M:\Master, RelativeDir Reports\ and FileName
        ' a.dll give M:\Master\Reports\a.dll.
        sSourceFile &= IIf(sSourceFile.EndsWith("\"), "", "\")
        sDestinationFile &= IIf(sDestinationFile.EndsWith("\"), "", "\")


        ' verifyMasterFiles has just parsed this same file; this load has no Try of its own.
        doc.Load(sSourceFile & MANIFEST_FILE)
        Dim nodes As XmlNodeList = doc.GetElementsByTagName("File")
        Dim sRelativeDir As String

        bClientExists = False
        For Each node In nodes
            sFileName = node.Attributes.Item("FileName").Value

            If node.Attributes.Item("RelativeDir") IsNot Nothing Then
                sRelativeDir = node.Attributes.Item("RelativeDir").Value
            Else
                ' Nothing joins as an empty string, so the file sits directly under each root.
                sRelativeDir = Nothing
            End If

            '----------------------------------------------------
            Dim sSource As String = sSourceFile & sRelativeDir & sFileName
            Dim sDestination As String = sDestinationFile & sRelativeDir & sFileName
            Dim dMasterUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sSource).LastWriteTimeUtc
            Dim dClientUpdated As DateTime = My.Computer.FileSystem.GetFileInfo(sDestination).LastWriteTimeUtc

            ' Check if client file exists
            If bClientExists = True And File.Exists(sDestination) Or dMasterUpdated <> dClientUpdated Then
                Return True
            End If

        Next

        Return False
    End Function

End Class
 
