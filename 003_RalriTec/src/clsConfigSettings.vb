Imports System.IO
Imports System.Configuration

Public Class clsConfigSettings
    Public sStartupPath As String
    Public ConfigFile As Configuration
    Public sConnectionString As String
    Public bFullInstall As Boolean
    Public sMasterDir As String
    Public sReportLibrary As String
    Public sReportDatabase As String
    Public sReportServer As String
    Public sReportUserID As String
    Public sReportPassword As String
    Public sReportScale As String
    Public sReportZoom As String
    Public sUpgradeDir As String
    Public sClientDefaultFindField As String
    Public sMatterDefaultFindField As String
    Public sBackupDir As String
    Public sVersionsDir As String

    Public Sub New(ByVal StartupPath As String)
        sStartupPath = StartupPath
        ' Reads the config file of RalriTec.exe in the startup folder, not the config of the
        ' running process.
        Dim oConfig As Configuration = ConfigurationManager.OpenExeConfiguration(sStartupPath & "\RalriTec.exe")

        'get connection string 
        sConnectionString = oConfig.ConnectionStrings.ConnectionStrings("RalriTec.My.MySettings.PribetiaConnectionString").ToString

        'get working folder
        sMasterDir = oConfig.AppSettings.Settings.Item("Master").Value

        'check USB installation
        bFullInstall = False
        ' In VB, comparing with vbNullString matches both Nothing and an empty string.
        If sMasterDir = vbNullString Then
            bFullInstall = True
            sMasterDir = sStartupPath
        End If
        ' Adds one trailing backslash so folder names can be appended directly, e.g. C:\Data
        ' becomes C:\Data\.
        sMasterDir += IIf(sMasterDir.EndsWith("\"), "", "\")

        'set key directories
        sUpgradeDir = sMasterDir & "upgrades\"
        sBackupDir = sMasterDir & "backups\"
        sVersionsDir = sMasterDir & "Versions\"

        'get report library
        Try
            ' A missing key makes Item return Nothing, so .Value throws. The error is ignored and
            ' the fallback below applies.
            sReportLibrary = oConfig.AppSettings.Settings.Item("ReportLibrary").Value
        Catch ex As Exception

        End Try
        ' Falls back to the reports folder under the working folder if the setting is absent,
        ' empty or names a folder that does not exist.
        If sReportLibrary Is Nothing Or sReportLibrary = "" Or Not Directory.Exists(sReportLibrary) Then
            sReportLibrary = sMasterDir & "reports\"
        End If


        'get report database
        sReportDatabase = oConfig.AppSettings.Settings.Item("ReportDatabase").Value

        'get report server
        sReportServer = oConfig.AppSettings.Settings.Item("ReportServer").Value

        'get report UserID
        sReportUserID = oConfig.AppSettings.Settings.Item("ReportUserID").Value

        'get report Password
        sReportPassword = oConfig.AppSettings.Settings.Item("ReportPassword").Value


        'get report Scale
        Try
            ' Scale, zoom and both find-field keys are optional. If a key is missing, its field
            ' stays Nothing.
            sReportScale = oConfig.AppSettings.Settings.Item("ReportScale").Value
        Catch ex As Exception
        End Try


        'get report Zoom
        Try
            sReportZoom = oConfig.AppSettings.Settings.Item("ReportZoom").Value
        Catch ex As Exception
        End Try

        'get default find field for clients
        Try
            sClientDefaultFindField = oConfig.AppSettings.Settings.Item("ClientDefaultFindField").Value
        Catch ex As Exception
        End Try

        'get default find field for matters
        Try
            sMatterDefaultFindField = oConfig.AppSettings.Settings.Item("MatterDefaultFindField").Value
        Catch ex As Exception
        End Try

    End Sub


End Class
