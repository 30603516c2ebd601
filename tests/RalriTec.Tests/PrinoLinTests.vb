Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

'PrinoLin: the start-up updates of operation mode "Main" that it runs before starting RalriTec.exe.
Public Class PrinoLinTests

    <Fact>
    Public Sub StartUpUpdateIsAppliedOnceAndMarkedInstalled()
        Dim sFlag As String = Path.Combine(Path.GetTempPath(), "startupupdate-" & Guid.NewGuid().ToString("N"))
        Using objConn As SqlConnection = RalriTec.DataAccess.OpenDBConn()
            Dim objCmd As New SqlCommand("INSERT INTO STARTUPUPDATES (VersionNumber, DeploymentType, OperationMode, Command, Path, UpdateName, UserPrompt, RequireRestart, ShowProgress, ShowProgressWidth) " &
                                         "VALUES (0, 'FULL', 'Main', @p0, @p1, 'Test update', '', 1, 0, 400)", objConn)
            objCmd.Parameters.AddWithValue("@p0", "touch " & sFlag)
            objCmd.Parameters.AddWithValue("@p1", Path.GetTempPath())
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

End Class
