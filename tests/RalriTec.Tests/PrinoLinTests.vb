Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

'PrinoLin: the start-up updates of operation mode "Main" that it runs before starting RalriTec.exe.
Public Class PrinoLinTests

    ' An update for all versions (VersionNumber NULL) with no Path runs in the installation's upgrades folder.
    <Fact>
    Public Sub StartUpUpdateIsAppliedOnceAndMarkedInstalled()
        Dim sName As String = "startupupdate-" & Guid.NewGuid().ToString("N")
        Dim sFlag As String = Path.Combine(TestStart.sInstallDir, "upgrades", sName)
        Directory.CreateDirectory(Path.GetDirectoryName(sFlag))
        Using objConn As SqlConnection = RalriTec.DataAccess.OpenDBConn()
            Dim objCmd As New SqlCommand("INSERT INTO STARTUPUPDATES (VersionNumber, DeploymentType, OperationMode, Command, Path, UpdateName, UserPrompt, RequireRestart, ShowProgress, ShowProgressWidth) " &
                                         "VALUES (NULL, 'FULL', 'Main', @p0, NULL, 'Test update', '', 1, NULL, NULL)", objConn)
            objCmd.Parameters.AddWithValue("@p0", "touch " & sName)
            objCmd.ExecuteNonQuery()
        End Using
        PrinoLin.General.Initialize(TestStart.sInstallDir)

        'The update runs, and asks for the restart its row names.
        Assert.True(PrinoLin.General.applyStartupUpdates("Main"))
        Assert.True(File.Exists(sFlag))

        'Marked installed on this machine: the next start runs nothing.
        File.Delete(sFlag)
        Assert.False(PrinoLin.General.applyStartupUpdates("Main"))
        Assert.False(File.Exists(sFlag))
    End Sub

    <Fact>
    Public Sub ManifestSyncCopiesChangedFilesOnlyAndRefusesEntriesOutsideTheFolder()
        PrinoLin.General.Initialize(TestStart.sInstallDir)
        Dim sSub As String = "synctest-" & Guid.NewGuid().ToString("N")
        Dim sMaster As String = Path.Combine(Path.GetTempPath(), sSub & "-master")
        Dim sClient As String = Path.Combine(Application.StartupPath, sSub)
        Directory.CreateDirectory(Path.Combine(sMaster, sSub))
        Directory.CreateDirectory(sClient)
        Try
            File.WriteAllText(Path.Combine(sMaster, sSub, "new.txt"), "from the master")
            File.WriteAllText(Path.Combine(sMaster, sSub, "same.txt"), "master copy")
            File.WriteAllText(Path.Combine(sClient, "same.txt"), "client copy")
            'Same time as the master's: the client copy is left as it is.
            Dim dTime As New DateTime(2020, 1, 1, 12, 0, 0, DateTimeKind.Utc)
            File.SetLastWriteTimeUtc(Path.Combine(sMaster, sSub, "same.txt"), dTime)
            File.SetLastWriteTimeUtc(Path.Combine(sClient, "same.txt"), dTime)
            File.WriteAllText(Path.Combine(sMaster, "clnt_manifest_v2.xml"),
                "<Manifest><File FileName=""new.txt"" RelativeDir=""" & sSub & "\"" /><File FileName=""same.txt"" RelativeDir=""" & sSub & "\"" /></Manifest>")
            PrinoLin.General.gobjConfigSettings.sMasterDir = sMaster & "\"

            Dim frm As New PrinoLin.frmStartup
            Dim sExec As String = "RalriTec.exe"
            Assert.True(frm.updateClientFromMaster(sExec, "clnt_manifest_v2.xml"))
            Assert.Equal("from the master", File.ReadAllText(Path.Combine(sClient, "new.txt")))
            Assert.Equal("client copy", File.ReadAllText(Path.Combine(sClient, "same.txt")))

            'An entry that climbs out of the client folder is refused, and nothing is copied there.
            File.WriteAllText(Path.Combine(Path.GetTempPath(), sSub & ".txt"), "outside")
            File.WriteAllText(Path.Combine(sMaster, "clnt_manifest_v2.xml"),
                "<Manifest><File FileName=""" & sSub & ".txt"" RelativeDir=""..\"" /></Manifest>")
            Using objMessages As New Messages
                Assert.False(frm.updateClientFromMaster(sExec, "clnt_manifest_v2.xml"))
            End Using
            Assert.False(File.Exists(Path.Combine(Path.GetDirectoryName(Application.StartupPath), sSub & ".txt")))
        Finally
            Directory.Delete(sClient, True)
            Directory.Delete(sMaster, True)
            File.Delete(Path.Combine(Path.GetTempPath(), sSub & ".txt"))
        End Try
    End Sub

End Class
