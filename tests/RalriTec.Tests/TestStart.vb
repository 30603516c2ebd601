Imports Xunit.Abstractions
Imports RalriTec

<Assembly: Xunit.TestFramework("RalriTec.Tests.TestStart", "RalriTec.Tests")>
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

'Before any test runs, the program's globals are set up as RalriTec.exe sets them at its start, from the
'installation in out/ (RalriTec.exe.config there points at the SQL Server stand-in that tools/test.sh starts).
Public Class TestStart
    Inherits Xunit.Sdk.XunitTestFramework

    Public Shared ReadOnly sInstallDir As String = FindInstallDir()

    Public Sub New(ByVal messageSink As IMessageSink)
        MyBase.New(messageSink)
        General.Initialize(sInstallDir)
        General.gobjGlobalFunctions = New clsGlobalFunctions
        General.gobjSystemSettings = New clsSystemSettings
        General.gobjUser = New clsUser("admin") ' as the login sets it; read by the grids' Customise
    End Sub

    Private Shared Function FindInstallDir() As String
        Dim sDir As String = Environment.GetEnvironmentVariable("RALRITEC_HOME")
        If sDir <> "" Then Return sDir
        sDir = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(sDir, "out", "RalriTec.exe"))
            sDir = IO.Path.GetDirectoryName(sDir)
        Loop
        Return IO.Path.Combine(sDir, "out")
    End Function

End Class
