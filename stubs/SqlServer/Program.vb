' SQL Server stand-in: a small TDS server that Mono's System.Data.SqlClient logs in to as if it were
' Microsoft SQL Server; it hands every statement on to MariaDB (through MySqlConnector).
' This file: the program's start - arguments, the listener on 127.0.0.1, one thread per client connection.
'
'   SqlServer [port [mariadbHost [mariadbPort]]]
'   port 1433 by default; MariaDB host/port also from MARIADB_HOST / MARIADB_PORT (or RALRITEC_DB_PORT),
'   default 127.0.0.1:3306. SQLSTANDIN_TRACE=1 prints every statement handed on to MariaDB.

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Friend Class ServerOptions
    Public Port As Integer = 1433
    Public MariaHost As String = "127.0.0.1"
    Public MariaPort As Integer = 3306
    Public Trace As Boolean
End Class

Module Program

    Friend Options As New ServerOptions()
    Private _nextSpid As Integer = 51

    Function Main(args As String()) As Integer
        Dim env = Function(name As String) Environment.GetEnvironmentVariable(name)
        If Not String.IsNullOrEmpty(env("MARIADB_HOST")) Then Options.MariaHost = env("MARIADB_HOST")
        If Not String.IsNullOrEmpty(env("MARIADB_PORT")) Then
            Options.MariaPort = Integer.Parse(env("MARIADB_PORT"))
        ElseIf Not String.IsNullOrEmpty(env("RALRITEC_DB_PORT")) Then
            Options.MariaPort = Integer.Parse(env("RALRITEC_DB_PORT"))
        End If
        If args.Length > 0 Then Options.Port = Integer.Parse(args(0))
        If args.Length > 1 Then Options.MariaHost = args(1)
        If args.Length > 2 Then Options.MariaPort = Integer.Parse(args(2))
        Options.Trace = env("SQLSTANDIN_TRACE") = "1"

        Dim listener As New TcpListener(IPAddress.Loopback, Options.Port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0}, handing statements to MariaDB at {1}:{2}",
                          Options.Port, Options.MariaHost, Options.MariaPort)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client, Interlocked.Increment(_nextSpid))
            Dim t As New Thread(AddressOf conn.Run) With {.IsBackground = True, .Name = "tds-" & conn.Spid}
            t.Start()
        Loop
    End Function

    Friend Sub Log(text As String)
        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
    End Sub

End Module
