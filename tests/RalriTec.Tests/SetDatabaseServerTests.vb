Imports System.IO
Imports Xunit

'SetDatabaseServer: the connection string values it shows and writes back.
Public Class SetDatabaseServerTests

    ''' <summary>
    ''' Reads from and rewrites the form's sConnectionString directly, without loading a config
    ''' file.
    ''' </summary>
    <Fact>
    Public Sub ReadsAndRewritesConnectionStringValues()
        Dim frm As New SetDatabaseServer.frmStartup
        frm.sConnectionString = "Data Source=127.0.0.1,1433;Database=Pribetia;Integrated Security=false;User ID=ralritec;Password=ralritec;"
        Assert.Equal("127.0.0.1,1433", frm.GetConnectionStringValue("Data Source"))
        Assert.Null(frm.GetConnectionStringValue("AttachDBFilename"))

        frm.SetConnectionStringValue("Database", "Other")
        ' Setting a key the string does not yet hold adds it, so the read that follows finds the
        ' file path.
        frm.SetConnectionStringValue("AttachDBFilename", "C:\data\x.mdf")
        Assert.Equal("Other", frm.GetConnectionStringValue("Database"))
        Assert.Equal("C:\data\x.mdf", frm.GetConnectionStringValue("AttachDBFilename"))

        ' Setting Nothing takes the key out again, so it reads as Nothing, the same as a key that
        ' was never there.
        frm.SetConnectionStringValue("AttachDBFilename", Nothing)
        Assert.Null(frm.GetConnectionStringValue("AttachDBFilename"))

        ' Clearing integrated security writes no login of its own; ticking it again sets it back.
        Dim chkIntegrated As CheckBox = CType(frm.Controls.Find("chkIntegratedSecurity", True)(0), CheckBox)
        frm.sConnectionString = "Data Source=127.0.0.1,1433;Database=Pribetia;Integrated Security=true;"
        ' CheckedChanged is raised only when the value changes, so the box is ticked first; the
        ' untick that follows is then a real change and runs the form's handler.
        chkIntegrated.Checked = True
        chkIntegrated.Checked = False
        Assert.Equal("false", frm.GetConnectionStringValue("Integrated Security"))
        ' Unticking writes "false" but adds no User ID, because the string held none to keep.
        Assert.Null(frm.GetConnectionStringValue("User ID"))
        chkIntegrated.Checked = True
        Assert.Equal("true", frm.GetConnectionStringValue("Integrated Security"))
    End Sub

    <Fact>
    Public Sub SaveWritesTheSettingsThatRalriTecThenReads()
        'SetDatabaseServer edits the RalriTec.exe.config beside it: here, beside the running test host.
        Dim sDir As String = Application.StartupPath
        ' The copies overwrite any left from an earlier run, and the Finally deletes both, so no
        ' later test finds them beside the test host.
        Dim aFiles As String() = {"RalriTec.exe", "RalriTec.exe.config"}
        For Each sFile As String In aFiles
            File.Copy(Path.Combine(TestStart.sInstallDir, sFile), Path.Combine(sDir, sFile), True)
        Next
        Try
            Dim frm As New SetDatabaseServer.frmStartup
            ' InitForm fills the form from the copied config, so fields left unedited, such as the
            ' Data Source checked below, are written back with their old values.
            frm.InitForm()
            frm.Controls.Find("txtDatabase", True)(0).Text = "PribetiaTwo"
            frm.Controls.Find("txtmaster", True)(0).Text = "/srv/master/RalriTec.exe"
            Using objMessages As New Messages
                ' btnSave_Click is not public, so it is invoked through reflection with a Nothing
                ' sender and empty event arguments.
                GetType(SetDatabaseServer.frmStartup).GetMethod("btnSave_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, EventArgs.Empty})
            End Using
            'Save ends with Application.Exit: its quit message is taken here, not by a later test's dialog.
            Application.DoEvents()

            Dim objConfig As New RalriTec.clsConfigSettings(sDir)
            Assert.Contains("Database=PribetiaTwo;", objConfig.sConnectionString)
            Assert.Contains("Data Source=127.0.0.1,1433;", objConfig.sConnectionString)
            Assert.Equal("PribetiaTwo", objConfig.sReportDatabase)
            ' The master path is stored as its folder: "/srv/master/RalriTec.exe" comes back as
            ' "/srv/master" with a backslash added.
            Assert.Equal("/srv/master\", objConfig.sMasterDir)
        Finally
            For Each sFile As String In aFiles
                File.Delete(Path.Combine(sDir, sFile))
            Next
        End Try
    End Sub

End Class
