' Runs at launch to bring the local client files up to date from a master folder, apply
' database-driven start-up updates, and then start the client executable. updateClientFromMaster
' first checks through verifyMasterFiles that every manifest file exists on the master. It then
' copies changed files and rejects any entry whose path resolves outside the client or master
' folder. A manifest entry may also name a different executable, which replaces the one the load
' handler launches.
Imports System.Xml
Imports System.IO

Public Class frmStartup

    ''' <summary>
    ''' Settings must exist before the master copy reads them, and the file copy runs before the
    ''' database updates. When a restart is required, the sub exits before the client is launched.
    ''' </summary>
    Private Sub frmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        General.Initialize(Application.StartupPath)

        Dim sClientExecFile As String = IO.Path.Combine(Application.StartupPath, "RalriTec.exe")

        If Not gobjConfigSettings.bFullInstall Then
            If (gobjConfigSettings.sMasterDir <> Nothing) Then
                ' sClientExecFile is passed ByRef, so a manifest entry flagged ExecFile can change
                ' which program Shell starts below. A failed update only warns, and the client is
                ' still launched.
                Dim bRetval As Boolean = updateClientFromMaster(sClientExecFile, "clnt_manifest_v2.xml")
                If Not bRetval Then
                    General.MsgBox("WARNING: Failed to update client files!" + vbNewLine + vbNewLine + _
                                    "If the problem persists, please contact your system administrator.")
                End If
            End If
        End If

        If General.applyStartupUpdates("Main") Then
            General.MsgBox("PrinoLin will restart to complete upgrade.")
            Application.Restart()
            Exit Sub
        End If

        Try
            Shell(sClientExecFile, AppWinStyle.NormalFocus)
        Catch ex As Exception
            General.MsgBox(ex.ToString)
        End Try

        ' The launcher ends its own message loop whether or not Shell succeeded; a launch failure
        ' is shown but not retried.
        Application.ExitThread()
    End Sub


    ''' <summary>
    ''' Copies the client executable, ReportsLib.dll and EvsaRo.dll from sMaster whenever their UTC
    ''' last-write times differ in either direction. sMaster is joined by plain concatenation, so it
    ''' needs a trailing backslash.
    ''' </summary>
    Public Function CheckEXE(ByVal sMaster As String, ByVal sServerEXEFile As String, ByVal sClientEXEFile As String) As Boolean

        Dim datServerEXELastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sServerEXEFile).LastWriteTimeUtc
        Dim datClientEXELastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sClientEXEFile).LastWriteTimeUtc

        Dim sServerReportsLibFile As String = sMaster & "ReportsLib.dll"
        Dim sClientReportsLibFile As String = Application.StartupPath & "\ReportsLib.dll"

        Dim datServerReportsLibLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sServerReportsLibFile).LastWriteTimeUtc
        Dim datClientReportsLibLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sClientReportsLibFile).LastWriteTimeUtc

        Dim sServerEvsaRoFile As String = sMaster & "EvsaRo.dll"
        Dim sClientEvsaRoFile As String = Application.StartupPath & "\EvsaRo.dll"

        Dim datServerEvsaRoLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sServerEvsaRoFile).LastWriteTimeUtc
        Dim datClientEvsaRoLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sClientEvsaRoFile).LastWriteTimeUtc

        ' DateTime.Compare yields -1, 0 or 1, and Or-ing the three results is nonzero when any
        ' pair differs. For example, results 0, -1 and 0 give -1, so the progress form is shown
        ' and only the library in the middle is copied.
        If (DateTime.Compare(datServerEXELastWriteTime, datClientEXELastWriteTime) Or DateTime.Compare(datServerReportsLibLastWriteTime, datClientReportsLibLastWriteTime) Or DateTime.Compare(datServerEvsaRoLastWriteTime, datClientEvsaRoLastWriteTime)) <> 0 Then
            Dim frmProgress As frmProgress = New frmProgress
            frmProgress.Show()
            System.Windows.Forms.Application.DoEvents()
            ' make it look nice
            System.Threading.Thread.Sleep(1000)

            ' Each copy has its own Try, so a failing file is reported and the remaining files are
            ' still attempted.
            If DateTime.Compare(datServerEXELastWriteTime, datClientEXELastWriteTime) <> 0 Then
                Try
                    My.Computer.FileSystem.CopyFile(sServerEXEFile, sClientEXEFile, True)
                Catch ex As Exception
                    General.MsgBox(ex.ToString)
                End Try
            End If

            If DateTime.Compare(datServerReportsLibLastWriteTime, datClientReportsLibLastWriteTime) <> 0 Then
                Try
                    My.Computer.FileSystem.CopyFile(sServerReportsLibFile, sClientReportsLibFile, True)
                Catch ex As Exception
                    General.MsgBox(ex.ToString)
                End Try
            End If

            If DateTime.Compare(datServerEvsaRoLastWriteTime, datClientEvsaRoLastWriteTime) <> 0 Then
                Try
                    My.Computer.FileSystem.CopyFile(sServerEvsaRoFile, sClientEvsaRoFile, True)
                Catch ex As Exception
                    General.MsgBox(ex.ToString)
                End Try
            End If

            frmProgress.Hide()
            frmProgress.Dispose()

        End If


    End Function

    ''' <summary>
    ''' Returns True only when the manifest exists on the master and every File entry it lists is
    ''' present there, so an incomplete master leaves the client untouched. Any load or parse error,
    ''' such as an entry without FileName, yields False.
    ''' </summary>
    Private Function verifyMasterFiles(ByVal sManifest As String) As Boolean
        Dim oDocument As XmlDocument = New XmlDocument()
        Dim oNode As XmlNode
        Dim sFile As String
        Dim sMasterDir As String = gobjConfigSettings.sMasterDir

        sMasterDir += IIf(sMasterDir.EndsWith("\"), "", "\")
        sFile = sMasterDir & sManifest

        If Not (File.Exists(sFile)) Then Return False

        Try
            oDocument.XmlResolver = Nothing
            oDocument.Load(sFile)
            Dim oChildNodes As XmlNodeList = oDocument.GetElementsByTagName("File")

            For Each oNode In oChildNodes
                Dim sFileName As String = oNode.Attributes("FileName").Value
                Dim sRelativeDir As String
                If Not (oNode.Attributes("RelativeDir") Is Nothing) Then
                    sRelativeDir = oNode.Attributes("RelativeDir").Value
                Else
                    sRelativeDir = Nothing
                End If
                Application.DoEvents()

                ' RelativeDir is joined by plain concatenation, so it must carry its own trailing
                ' backslash. An entry without RelativeDir refers to a file directly in the master
                ' folder.
                If Not (File.Exists(sMasterDir & sRelativeDir & sFileName)) Then
                    Return False
                End If
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies each manifest file from the master to the matching path under the client folder when
    ''' its UTC last-write time differs, creating subfolders as needed. Returns False without
    ''' copying if verification fails, and False after a message if any entry throws. Files copied
    ''' before the failing entry stay in place.
    ''' </summary>
    Public Function updateClientFromMaster(ByRef sExecFile As String, ByVal sManifest As String) As Boolean
        'Open an XML Doc
        Dim oDocument As XmlDocument = New XmlDocument()
        Dim oNode As XmlNode
        Dim newMaster As DirectoryInfo
        Dim bExecFileAdded As Boolean
        Dim bFileDeleted As Boolean
        Dim bStatus As Boolean = verifyMasterFiles(sManifest)

        If bStatus = False Then Return bStatus

        Dim sMasterDir As String = gobjConfigSettings.sMasterDir
        Dim sClientDir As String = Application.StartupPath
        Dim frmProgress As frmProgress

        sMasterDir += IIf(sMasterDir.EndsWith("\"), "", "\")
        sClientDir += IIf(sClientDir.EndsWith("\"), "", "\")

        frmProgress = New frmProgress
        Me.Cursor = Cursors.WaitCursor
        frmProgress.Show()
        System.Windows.Forms.Application.DoEvents()

        ' make it look nice
        System.Threading.Thread.Sleep(10000)

        Try
            oDocument.XmlResolver = Nothing
            oDocument.Load(sMasterDir & sManifest)

            Dim oChildNodes As XmlNodeList = oDocument.GetElementsByTagName("File")
            Dim bInstaller As Boolean = False
            Dim bDelete As Boolean = False

            For Each oNode In oChildNodes
                Dim sFileName As String = oNode.Attributes("FileName").Value
                Dim sRelativeDir As String

                If Not (oNode.Attributes("RelativeDir") Is Nothing) Then
                    sRelativeDir = oNode.Attributes("RelativeDir").Value
                Else
                    sRelativeDir = Nothing
                End If

                If Not (oNode.Attributes("ExecFile") Is Nothing) Then
                    Dim sExec As String = oNode.Attributes("ExecFile").Value
                    Dim bTestExec As Boolean = False
                    ' Only text that Boolean.TryParse accepts counts, so "true" or "True" flag the
                    ' entry while "1" or "yes" do not. If several entries are flagged, the last
                    ' one processed sets sExecFile.
                    bInstaller = Boolean.TryParse(sExec, bTestExec) AndAlso bTestExec
                Else
                    bInstaller = False
                End If

                Application.DoEvents()

                Dim sMasterFile As String = sMasterDir & sRelativeDir & sFileName
                Dim sClientFile As String = sClientDir & sRelativeDir & sFileName

                ' For example, a RelativeDir of "..\" resolves above the client folder, and the
                ' exception aborts the whole update through the Catch below.
                If Not IsInsideFolder(sClientDir & sRelativeDir, sClientDir) OrElse _
                   Not IsInsideFolder(sClientFile, sClientDir) OrElse _
                   Not IsInsideFolder(sMasterFile, sMasterDir) Then
                    Throw New IOException("Manifest entry points outside the client folder: " & sRelativeDir & sFileName)
                End If

                newMaster = New DirectoryInfo(sClientDir & sRelativeDir)
                ' File.Copy does not create folders, so the relative subfolder is created first.
                If Not newMaster.Exists Then newMaster.Create()

                Dim datMasterFileLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sMasterFile).LastWriteTimeUtc
                ' For a client file that does not exist yet, FileInfo reports a fixed placeholder
                ' time instead of throwing. The comparison below therefore sees a difference and
                ' copies the file.
                Dim datClientFileLastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(sClientFile).LastWriteTimeUtc

                If bDelete = False Then
                    ' If the date time's are not the same, then the file must be updated.
                    If (DateTime.Compare(datMasterFileLastWriteTime, datClientFileLastWriteTime)) <> 0 Then
                        File.Copy(sMasterFile, sClientFile, True)
                    End If
                    ' If this file is marked as the executable, launch it instead
                    If bInstaller Then
                        sExecFile = sClientFile
                    End If
                Else
                    If File.Exists(sClientFile) Then
                        File.Delete(sClientFile)
                    End If
                End If

            Next
        Catch excpt As Exception
            General.MsgBox(excpt.Message)
            bStatus = False
        Finally
            ' Runs on both success and failure, so the cursor is always restored and the progress
            ' form disposed.
            Me.Cursor = Cursors.Default
            frmProgress.Hide()
            frmProgress.Dispose()
        End Try


        Return bStatus

    End Function

    ''' <summary>
    ''' GetFullPath collapses ".." segments before the comparison. The trailing separator added to
    ''' the base means "C:\App" does not match "C:\AppOther\x.dll". The comparison ignores case.
    ''' </summary>
    Private Function IsInsideFolder(ByVal sPath As String, ByVal sBaseDir As String) As Boolean
        Dim sBase As String = Path.GetFullPath(sBaseDir)
        If Not sBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then sBase &= Path.DirectorySeparatorChar
        Dim sFull As String = Path.GetFullPath(sPath)
        ' A path equal to the base folder itself, such as "C:\App" against "C:\App\", counts as
        ' inside.
        If Not sFull.EndsWith(Path.DirectorySeparatorChar.ToString()) AndAlso _
           String.Equals(sFull & Path.DirectorySeparatorChar, sBase, StringComparison.OrdinalIgnoreCase) Then
            Return True
        End If
        Return sFull.StartsWith(sBase, StringComparison.OrdinalIgnoreCase)
    End Function


End Class
