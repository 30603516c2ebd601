''' <summary>
''' Reads its settings from the configuration of RalriTec.exe in this library's folder, not from
''' this library's own configuration.
''' </summary>
Public Class clsConfigSettings
    Public ConfigFile As System.Configuration.Configuration
    Public sConnectionString As String
    Public bFullInstall As Boolean  ' = True if full install, = false if terminal
    Public sMasterDir As String     ' Will be blank for a full install
    Public sReportLibrary As String
    Public sReportDatabase As String
    Public sReportServer As String
    Public sReportUserID As String
    Public sReportPassword As String
    Public sReportScale As String
    Public sReportZoom As String

    Public Sub New()
        Dim sLocation As String

        sLocation = Reflection.Assembly.GetExecutingAssembly.Location
        ' Swaps the file name for RalriTec.exe. For example, C:\App\Lib.dll gives
        ' C:\App\RalriTec.exe.
        sLocation = sLocation.Substring(0, sLocation.LastIndexOf("\")) & "\RalriTec.exe"
        ConfigFile = System.Configuration.ConfigurationManager.OpenExeConfiguration(sLocation)

        sMasterDir = ConfigFile.AppSettings.Settings("Master").Value

        'This code handles a full install
        bFullInstall = False
        ' An empty Master setting marks a full install. The master folder is then this library's
        ' own folder.
        If sMasterDir = vbNullString Then
            bFullInstall = True
            sMasterDir = Reflection.Assembly.GetExecutingAssembly.Location
            sMasterDir = sMasterDir.Substring(0, sMasterDir.LastIndexOf("\"))
        End If

        ' The trailing backslash lets sReportLibrary be built as sMasterDir & "reports\".
        If Not sMasterDir.EndsWith("\") Then
            sMasterDir = sMasterDir & "\"
        End If

        sConnectionString = ConfigFile.ConnectionStrings.ConnectionStrings("RalriTec.My.MySettings.PribetiaConnectionString").ToString

        sReportLibrary = sMasterDir & "reports\"

        sReportDatabase = ConfigFile.AppSettings.Settings("ReportDatabase").Value
        sReportServer = ConfigFile.AppSettings.Settings("ReportServer").Value
        sReportUserID = ConfigFile.AppSettings.Settings("ReportUserID").Value
        sReportPassword = ConfigFile.AppSettings.Settings("ReportPassword").Value

        ' ReportScale and ReportZoom are the only keys whose absence the constructor catches. When
        ' missing, they stay Nothing.
        Try
            sReportScale = ConfigFile.AppSettings.Settings("ReportScale").Value
        Catch ex As Exception
            'Do nothing...will be vbnullstring
        End Try
        Try
            sReportZoom = ConfigFile.AppSettings.Settings("ReportZoom").Value
        Catch ex As Exception
            'Do nothing...will be vbnullstring
        End Try
    End Sub

End Class
