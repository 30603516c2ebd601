''' <summary>
''' Holds the process-wide settings and update manager that the other code reads, and creates each
''' of them only once, from the startup folder. It also offers small helpers that read the client's
''' version, apply start-up updates and report whether a restart is needed, and show message boxes
''' under a default title.
''' </summary>
Public Module General
    Public gobjConfigSettings As clsConfigSettings
    Public gobjStartUpUpdateManager As clsStartupUpdateManager

    Public Sub Initialize(ByVal sStartupPath As String)
        If (gobjConfigSettings Is Nothing) Then
            gobjConfigSettings = New clsConfigSettings(sStartupPath)
        End If
        If (gobjStartUpUpdateManager Is Nothing) Then
            gobjStartUpUpdateManager = New clsStartupUpdateManager
        End If
    End Sub

    Public Function GetFileVersionInfo() As Double
        Dim ClientVersionFile As String = gobjConfigSettings.sStartupPath & "\RalriTec.exe"
        Dim versionInfo As System.Version
        Dim nStartupVersion As Double

        versionInfo = System.Version.Parse(System.Diagnostics.FileVersionInfo.GetVersionInfo(ClientVersionFile).FileVersion)
        nStartupVersion = Double.Parse(versionInfo.Major & "." & versionInfo.Minor, System.Globalization.CultureInfo.InvariantCulture)

        GetFileVersionInfo = nStartupVersion

    End Function

    Public Function applyStartupUpdates(ByVal sOperationMode As String) As Boolean

        gobjStartUpUpdateManager.applyUpdates(sOperationMode)

        Return (gobjStartUpUpdateManager.bRestartRequired)

    End Function

    Public Function MsgBox(ByVal Prompt As Object, Optional ByVal Buttons As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal Title As Object = Nothing) As MsgBoxResult
        If Title = Nothing Then Title = "Pribetia.NET"
        Return Microsoft.VisualBasic.MsgBox(Prompt, Buttons, Title)
    End Function

End Module
