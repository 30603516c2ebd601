''' <summary>
''' The folders the data backup uses. Both end in a separator, so file names are appended
''' directly.
''' </summary>
Public Class clsPathHelper

    ''' <summary>
    ''' The backups folder of the installation itself (under the program's folder).
    ''' </summary>
    Public Shared Function GetBackupFolder() As String
        Return gobjConfigSettings.sStartupPath & "\backups\"
    End Function

    ''' <summary>
    ''' The backups folder as this machine reaches it: under the master folder, or under the
    ''' program's folder when there is no master.
    ''' </summary>
    Public Shared Function GetBackupFolderFromClient() As String
        Return gobjConfigSettings.sBackupDir
    End Function

End Class
