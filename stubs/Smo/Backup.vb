' SMO stand-in (Microsoft.SqlServer.Management.Smo): Server, Backup, BackupDeviceItem and the PercentComplete
' event, only as far as clsDataBackup uses them. Backup.SqlBackup sends
' BACKUP DATABASE [db] TO DISK = N'file' WITH ..., STATS = n over the server's SqlConnection and raises
' PercentComplete for each "n percent processed." message the server sends back.
Imports System.Collections.ObjectModel
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.Management.Common

Namespace Microsoft.SqlServer.Management.Smo

    Public Class Server

        Private ReadOnly _connectionContext As ServerConnection

        Public Sub New(ByVal serverConnection As ServerConnection)
            _connectionContext = serverConnection
        End Sub

        Public ReadOnly Property ConnectionContext() As ServerConnection
            Get
                Return _connectionContext
            End Get
        End Property

    End Class

    Public Enum BackupActionType
        Database = 0
        Files = 1
        Log = 2
    End Enum

    Public Enum DeviceType
        LogicalDevice = 0
        Tape = 1
        File = 2
        Pipe = 3
        VirtualDevice = 4
        Url = 5
    End Enum

    Public Class BackupDeviceItem

        Public Property Name As String
        Public Property DeviceType As DeviceType

        Public Sub New(ByVal name As String, ByVal deviceType As DeviceType)
            Me.Name = name
            Me.DeviceType = deviceType
        End Sub

    End Class

    Public Class BackupDeviceList
        Inherits Collection(Of BackupDeviceItem)
    End Class

    Public Class PercentCompleteEventArgs
        Inherits EventArgs

        Public ReadOnly Property Percent As Integer
        Public ReadOnly Property Message As String

        Public Sub New(ByVal percent As Integer, ByVal message As String)
            Me.Percent = percent
            Me.Message = message
        End Sub

    End Class

    Public Delegate Sub PercentCompleteEventHandler(ByVal sender As Object, ByVal e As PercentCompleteEventArgs)

    Public Class Backup

        Public Property Action As BackupActionType = BackupActionType.Database
        Public Property Database As String
        Public ReadOnly Property Devices As New BackupDeviceList()
        Public Property PercentCompleteNotification As Integer = 10

        Public Event PercentComplete As PercentCompleteEventHandler

        ''' <summary>Takes the backup on the server; returns when it is written.</summary>
        Public Sub SqlBackup(ByVal srv As Server)
            Dim objConn As SqlConnection = srv.ConnectionContext.SqlConnectionObject
            Dim sTargets As New List(Of String)()
            For Each objDevice As BackupDeviceItem In Devices
                ' Any device type other than Tape and Url, LogicalDevice included, is sent as DISK
                ' = N'name', whereas SMO names a logical backup device directly.
                Dim sKind As String = If(objDevice.DeviceType = DeviceType.Tape, "TAPE", If(objDevice.DeviceType = DeviceType.Url, "URL", "DISK"))
                sTargets.Add(sKind & " = N'" & objDevice.Name.Replace("'", "''") & "'")
            Next
            ' Only Log changes the statement: Files is sent as BACKUP DATABASE of the whole
            ' database, without the FILE or FILEGROUP clauses SMO would add.
            Dim sSQL As String = "BACKUP " & If(Action = BackupActionType.Log, "LOG", "DATABASE") & " [" & Database.Replace("]", "]]") & "] TO " &
                String.Join(", ", sTargets) & " WITH NOFORMAT, NOINIT, NOSKIP, REWIND, NOUNLOAD, STATS = " & PercentCompleteNotification

            Dim bOpened As Boolean = False
            If objConn.State <> ConnectionState.Open Then
                objConn.Open()
                bOpened = True
            End If
            AddHandler objConn.InfoMessage, AddressOf OnInfoMessage
            Try
                Using objCmd As New SqlCommand(sSQL, objConn)
                    objCmd.CommandTimeout = 0
                    objCmd.ExecuteNonQuery()
                End Using
            Finally
                RemoveHandler objConn.InfoMessage, AddressOf OnInfoMessage
                If bOpened Then objConn.Close()
            End Try
        End Sub

        Private Sub OnInfoMessage(ByVal sender As Object, ByVal e As SqlInfoMessageEventArgs)
            For Each objError As SqlError In e.Errors
                Dim m As Match = Regex.Match(objError.Message, "^\s*(\d+)\s+percent processed", RegexOptions.IgnoreCase)
                If m.Success Then RaiseEvent PercentComplete(Me, New PercentCompleteEventArgs(CInt(m.Groups(1).Value), objError.Message))
            Next
        End Sub

    End Class

End Namespace
