' Backs up the SQL Server database named in the connection string to a .bak file through SMO,
' compresses it into a .zip with SharpZipLib's FastZip, and deletes the .bak. SendBackup then
' registers the backup with the web service and has clsSplitMerge split the zip, and each fragment
' goes to the server through the SendToServer handler. TakeBackup must run before SendBackup,
' because SendBackup reads the zip that TakeBackup leaves behind. sBackupName fixes every file
' path, and lDataBackupID links SendBackup, the fragment uploads and DoCancel. Progress from both
' SMO and the splitter is forwarded through the UpdateProgress event.
Imports System.IO
Imports ICSharpCode
Imports Microsoft.SqlServer.Management
Imports Microsoft.SqlServer.Management.Smo
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Public Class clsDataBackup

    ''' <summary>
    ''' Declared WithEvents so that bkpDatabase_PercentComplete receives SMO's progress while the
    ''' backup runs.
    ''' </summary>
    WithEvents bkpDatabase As Backup

    Public Event UpdateProgress(ByVal fProgress As Double)
    Public Event SetProgressMessage(ByVal sMsg As String)

    Private srvSQL As Server
    Private svc As New RalriTec.PribetiaWebService.PribetiaWebService
    Public sBackupName As String
    Public sComments As String
    ''' <summary>
    ''' Stays 0 until SendBackup stores the ID returned by DataBackupAdd. The fragment uploads and
    ''' DoCancel both send this value.
    ''' </summary>
    Private lDataBackupID As Long
    Public sError As String

    ''' <summary>
    ''' Stops the splitter if one has been created, then marks on the server whatever backup ID
    ''' SendBackup last stored.
    ''' </summary>
    Public Sub DoCancel()
        If objSplitMerge IsNot Nothing Then
            objSplitMerge.DoCancel()
        End If
        svc.MarkDataBackupCancelled(lDataBackupID)
    End Sub


    ''' <summary>
    ''' TakeBackup and SendBackup use only the FromClient variants of these paths. All four paths
    ''' share sBackupName and differ only in folder and extension.
    ''' </summary>
    Public Function sBackupFullFilePath() As String
        Return clsPathHelper.GetBackupFolder() & sBackupName & ".bak"
    End Function

    Public Function sZipFileFullFilePath() As String
        Return clsPathHelper.GetBackupFolder & sBackupName & ".zip"
    End Function


    Public Function sBackupFullFilePathFromClient() As String
        Return clsPathHelper.GetBackupFolderFromClient() & sBackupName & ".bak"
    End Function

    Public Function sZipFileFullFilePathFromClient() As String
        Return clsPathHelper.GetBackupFolderFromClient() & sBackupName & ".zip"
    End Function

    Public Sub New(ByVal _sBackupName As String, ByVal _sComments As String)
        svc.Timeout = 600000 '10*60*1000
        sBackupName = _sBackupName
        sComments = _sComments
    End Sub

    Public Function TakeBackup() As Boolean
        Dim sDBName As String
        ' Both this folder and its backupsplit subfolder are created if missing. SendBackup later
        ' uses the subfolder as the splitter's output path.
        Dim sFolder As String = clsPathHelper.GetBackupFolderFromClient()

        Dim nIdx As Integer
        Dim nIdx2 As Integer
        Dim sConnectionString As String = My.Settings.PribetiaConnectionString
        sError = Nothing

        'create folder if it doesn't exist.
        Dim oFile As New IO.DirectoryInfo(sFolder)
        If Not oFile.Exists Then
            oFile.Create()
        End If

        oFile = New IO.DirectoryInfo(sFolder & "backupsplit\")
        If Not oFile.Exists Then
            oFile.Create()
        End If

        ' "atabase=" matches both "Database=" and "database=", because the search is
        ' case-sensitive and skips the first letter.
        nIdx = sConnectionString.IndexOf("Catalog=")
        If nIdx < 0 Then
            nIdx = sConnectionString.IndexOf("atabase=")
            If nIdx < 0 Then
                MsgBox("Unabled to determine database name")
                Return False
            End If
        End If
        ' Both keys are 8 characters long. For example, "Initial Catalog=Pribetia;" gives Pribetia.
        nIdx = nIdx + IIf(nIdx > 0, 8, 0)
        ' The name ends at the next ';', or at the end of the string when no ';' follows it.
        nIdx2 = sConnectionString.IndexOf(";", nIdx)
        If nIdx2 < 0 Then nIdx2 = sConnectionString.Length
        sDBName = sConnectionString.Substring(nIdx, nIdx2 - nIdx)

        'connect to SQL database
        If srvSQL Is Nothing Then
            Dim oConnection As New SqlClient.SqlConnection(My.Settings.PribetiaConnectionString)
            Dim oServerConnection As New Common.ServerConnection(oConnection)

            srvSQL = New Server(oServerConnection)
        End If


        If srvSQL Is Nothing Then
            Return False
        End If

        Try
            bkpDatabase = New Backup

            bkpDatabase.Action = BackupActionType.Database
            bkpDatabase.Database = sDBName

            ' declare the backup device to file type
            Dim bkpDevice As New BackupDeviceItem(sBackupFullFilePathFromClient, DeviceType.File)
            bkpDatabase.Devices.Add(bkpDevice)
            ' Runs the backup and raises PercentComplete as it goes. Any SMO failure jumps to the
            ' Catch block below.
            bkpDatabase.SqlBackup(srvSQL)

            RaiseEvent UpdateProgress(100)

            'zip backup file  
            Dim fi As FileInfo = New FileInfo(sBackupFullFilePathFromClient)

            Dim fz As New FastZip()
            RaiseEvent SetProgressMessage("Compressing backup file")
            ' The search is not recursive, and FastZip treats the name filter as a regular
            ' expression, so the zip is built from the files in the backup folder that match the
            ' .bak name.
            fz.CreateZip(sZipFileFullFilePathFromClient, fi.Directory.FullName, False, sBackupName & ".bak")

            RaiseEvent UpdateProgress(100)
            ' Pauses one second after compressing before the .bak is deleted.
            System.Threading.Thread.Sleep(1000)

            RaiseEvent SetProgressMessage("Deleting temporary files")
            ' Only the zip is left afterwards, and that zip is the file SendBackup splits and
            ' uploads.
            File.Delete(sBackupFullFilePathFromClient)

            RaiseEvent UpdateProgress(100)

            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' A server ID of 0 means the registration failed, and nothing is split or sent. Exceptions go
    ''' to sError instead of a message box.
    ''' </summary>
    Public Function SendBackup(ByVal sComments As String) As Boolean
        lFragmentsSent = 0
        ' Exceptions are stored in sError, and the function returns False.
        Try

            lDataBackupID = svc.DataBackupAdd(gobjRegistration.lID, sComments)

            If lDataBackupID = 0 Then
                MsgBox("Could not get Data backup ID from server, please try again later")
                Return False
            End If

            objSplitMerge = New clsSplitMerge
            With objSplitMerge
                .bSendToServer = True
                ' The zip is cut into chunks of 104858 bytes.
                .ChunkSize = 104858
                .FileName = sZipFileFullFilePathFromClient()
                .OutputPath = clsPathHelper.GetBackupFolderFromClient() & "backupsplit\"
                ' The zip is kept after splitting, so it remains on disk once the upload ends.
                .DeleteFileAfterSplit = False
                ' While splitting, the splitter raises SendToServer and UpdateProgress, and the
                ' handlers below answer them.
                .SplitFile()
            End With

            ' Lets pending window messages be processed before the function returns.
            Application.DoEvents()

            Return True
        Catch ex As Exception
            sError = ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Kept as a field so that DoCancel can reach the splitter that SendBackup created.
    ''' </summary>
    Private WithEvents objSplitMerge As clsSplitMerge
    Private backgroundThread As System.Threading.Thread
    Private lFragmentsSent As Integer

    ''' <summary>
    ''' Each fragment is sent with the backup ID, the registration ID and its number out of the
    ''' total. The server's answer goes back through the ByRef bSendSuccess, so the splitter can see
    ''' whether the fragment was accepted.
    ''' </summary>
    Private Sub objSplitMerge_SendToServer(ByVal aFile() As Byte, ByVal lFragmentsTotal As Long, ByVal lFragmentNo As Long, ByRef bSendSuccess As Boolean) Handles objSplitMerge.SendToServer
        bSendSuccess = svc.DataBackupSendFragment(lDataBackupID, gobjRegistration.lID, lFragmentsTotal, lFragmentNo, aFile)
        If bSendSuccess Then
            lFragmentsSent += 1
        End If
    End Sub

    ''' <summary>
    ''' Passes the splitter's progress on to this class's listeners unchanged.
    ''' </summary>
    Private Sub objSplitMerge_UpdateProgress(ByVal fProgress As Double) Handles objSplitMerge.UpdateProgress
        RaiseEvent UpdateProgress(fProgress)
    End Sub

    ''' <summary>
    ''' Reports SMO's percentage through the same UpdateProgress event that the splitter uses.
    ''' </summary>
    Private Sub bkpDatabase_PercentComplete(ByVal sender As Object, ByVal e As Microsoft.SqlServer.Management.Smo.PercentCompleteEventArgs) Handles bkpDatabase.PercentComplete
        RaiseEvent UpdateProgress(e.Percent)
    End Sub
End Class
