Public Class clsVersion
    Public fVersion As Double
    Public sName As String
    Public sDescription As String
    Public dReleaseDate As Date
    Public fdbVersion As Double
    Public sdbName As String
    Public sdbDescription As String
    Public ddbReleaseDate As Date

    Public Sub New()
        sName = "Pribetia.NET Version"
        sDescription = ""
        dReleaseDate = Nothing
        ' Read from the executable's file version, so construction throws if the file is missing
        ' or its version string cannot be parsed.
        fVersion = GetFileVersionInfo()
    End Sub

    Public Function Load() As Boolean
        Return dbVersionLoad(Me)
    End Function

    Public Function getAppVersion() As String
        ' Invariant culture keeps a dot as the separator whatever the machine's settings are.
        Return String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0.000}", fVersion)
    End Function

    Public Function getDBVersion() As String
        Return String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0.000}", fdbVersion)
    End Function

    Private Function GetFileVersionInfo() As Double
        Dim v As System.Version = System.Version.Parse(System.Diagnostics.FileVersionInfo.GetVersionInfo(gobjConfigSettings.sStartupPath & "\RalriTec.exe").FileVersion)
        Return Double.Parse(v.Major & "." & v.Minor, System.Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
