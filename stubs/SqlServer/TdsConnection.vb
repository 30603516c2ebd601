' SQL Server stand-in (TDS in front of MariaDB): one client connection.
' PRELOGIN (no encryption, MARS as the client asks), LOGIN7 (SQL login; the user, password and database
' become the MariaDB connection's credentials), LOGINACK, then the requests: plain TDS packets, or with MARS
' the SMP layer (0x53 headers; SYN/ACK/FIN/DATA), each SMP session a TdsSession of its own.

Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports MySqlConnector

''' <summary>
''' Serves one client socket. It answers an optional PRELOGIN and checks the LOGIN7 credentials by
''' opening a MariaDB connection with them. It then peeks at one byte to choose between plain TDS
''' packets, which go to a single TdsSession, and SMP frames, which are split into one TdsSession
''' per session id. All sessions write through one lock so their frames do not interleave, and every
''' session is closed when the socket ends.
''' </summary>
Friend Class TdsConnection

    Public ReadOnly Spid As Integer
    Public PacketSize As Integer = 4096
    Public MariaConnectionString As String
    Public UserName As String
    Public Password As String
    Public Database As String

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _writeLock As New Object()
    Private ReadOnly _sessions As New Dictionary(Of Integer, TdsSession)()
    Private _clientMars As Boolean
    Private _pushback As Integer = -1

    Sub New(client As TcpClient, spid As Integer)
        _client = client
        _client.NoDelay = True
        _stream = client.GetStream()
        Me.Spid = spid
    End Sub

    Sub Run()
        Try
            Dim msg = ReadPlainMessage()
            If msg Is Nothing Then Return
            If msg.Type = &H12 Then
                AnswerPrelogin(msg.Data)
                msg = ReadPlainMessage()
                If msg Is Nothing Then Return
            End If
            If msg.Type <> &H10 Then
                Log(String.Format("spid {0}: expected LOGIN7, got packet type {1}", Spid, msg.Type))
                Return
            End If
            If Not Login(msg.Data) Then Return

            ' After the login: SMP (MARS) frames start with 0x53, plain TDS packets never do.
            Dim first = ReadByteOrEof()
            If first < 0 Then Return
            _pushback = first
            If first = &H53 Then
                RunSmp()
            Else
                RunPlain()
            End If
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Log(String.Format("spid {0}: {1}", Spid, ex))
        Finally
            SyncLock _sessions
                For Each s In _sessions.Values
                    s.Close()
                Next
                _sessions.Clear()
            End SyncLock
            Try
                _client.Close()
            Catch
            End Try
        End Try
    End Sub

    ' ---- plain TDS ----

    Private Sub RunPlain()
        Dim session As New TdsSession(Me, -1)
        SyncLock _sessions
            _sessions(-1) = session
        End SyncLock
        Dim header(7) As Byte
        Do
            If Not ReadExact(header, 0, 8) Then Return
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim packet(length - 1) As Byte
            Buffer.BlockCopy(header, 0, packet, 0, 8)
            If Not ReadExact(packet, 8, length - 8) Then Return
            session.Feed(packet, 0, length)
        Loop
    End Sub

    Friend Sub SendPlain(buffer As Byte(), count As Integer)
        SyncLock _writeLock
            _stream.Write(buffer, 0, count)
        End SyncLock
    End Sub

    ' ---- SMP (MARS) ----

    Private Const SMP_SYN As Byte = 1, SMP_ACK As Byte = 2, SMP_FIN As Byte = 4, SMP_DATA As Byte = 8

    Private Sub RunSmp()
        Dim header(15) As Byte
        Do
            If Not ReadExact(header, 0, 16) Then Return
            If header(0) <> &H53 Then Throw New InvalidDataException("SMP header expected")
            Dim flags = header(1)
            Dim sid = BitConverter.ToUInt16(header, 2)
            Dim length = CInt(BitConverter.ToUInt32(header, 4))
            Dim seq = BitConverter.ToUInt32(header, 8)
            Dim window = BitConverter.ToUInt32(header, 12)
            Dim payload(Math.Max(0, length - 16) - 1) As Byte
            If length > 16 AndAlso Not ReadExact(payload, 0, length - 16) Then Return

            Dim session As TdsSession = Nothing
            SyncLock _sessions
                If flags = SMP_SYN AndAlso Not _sessions.ContainsKey(sid) Then
                    _sessions(sid) = New TdsSession(Me, sid)
                End If
                _sessions.TryGetValue(sid, session)
            End SyncLock
            If session Is Nothing Then Continue Do

            session.OnSmpHeader(seq, window)
            Select Case flags
                Case SMP_DATA
                    session.Feed(payload, 0, payload.Length)
                Case SMP_FIN
                    SyncLock _sessions
                        _sessions.Remove(sid)
                    End SyncLock
                    session.Close()
            End Select
        Loop
    End Sub

    Friend Sub SendSmp(sid As Integer, flags As Byte, seq As UInteger, window As UInteger, payload As Byte(), count As Integer)
        Dim frame(15 + count) As Byte
        frame(0) = &H53
        frame(1) = flags
        BitConverter.GetBytes(CUShort(sid)).CopyTo(frame, 2)
        BitConverter.GetBytes(CUInt(16 + count)).CopyTo(frame, 4)
        BitConverter.GetBytes(seq).CopyTo(frame, 8)
        BitConverter.GetBytes(window).CopyTo(frame, 12)
        If count > 0 Then Buffer.BlockCopy(payload, 0, frame, 16, count)
        SyncLock _writeLock
            _stream.Write(frame, 0, frame.Length)
        End SyncLock
    End Sub

    ' ---- PRELOGIN ----

    Private Sub AnswerPrelogin(data As Byte())
        ' Read the client's options (token, offset, length ... 0xFF) for its MARS wish.
        Dim i = 0
        Do While i < data.Length AndAlso data(i) <> &HFF
            Dim token = data(i)
            Dim offset = (CInt(data(i + 1)) << 8) Or data(i + 2)
            Dim len = (CInt(data(i + 3)) << 8) Or data(i + 4)
            If token = 4 AndAlso len >= 1 Then _clientMars = data(offset) = 1
            i += 5
        Loop
        ' Answer: VERSION, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT, THREADID, MARS.
        Dim options As New List(Of KeyValuePair(Of Byte, Byte()))
        options.Add(New KeyValuePair(Of Byte, Byte())(0, New Byte() {11, 0, 8, &H34, 0, 0}))
        ' Encryption is always answered as not supported, so, unlike SQL Server, which can
        ' negotiate or require TLS, no connection here is encrypted.
        options.Add(New KeyValuePair(Of Byte, Byte())(1, New Byte() {2}))
        options.Add(New KeyValuePair(Of Byte, Byte())(2, New Byte() {0}))
        options.Add(New KeyValuePair(Of Byte, Byte())(3, New Byte() {}))
        options.Add(New KeyValuePair(Of Byte, Byte())(4, New Byte() {If(_clientMars, CByte(1), CByte(0))}))
        Dim body As New MemoryStream()
        Dim offsetNow = options.Count * 5 + 1
        For Each o In options
            body.WriteByte(o.Key)
            body.WriteByte(CByte(offsetNow >> 8)) : body.WriteByte(CByte(offsetNow And &HFF))
            body.WriteByte(CByte(o.Value.Length >> 8)) : body.WriteByte(CByte(o.Value.Length And &HFF))
            offsetNow += o.Value.Length
        Next
        body.WriteByte(&HFF)
        For Each o In options
            body.Write(o.Value, 0, o.Value.Length)
        Next
        SendPlainMessage(4, body.ToArray())
    End Sub

    ' ---- LOGIN7 ----

    Private Function Login(data As Byte()) As Boolean
        Dim requestedSize = BitConverter.ToInt32(data, 8)
        Dim field = Function(pos As Integer) As String
                        Dim off = BitConverter.ToUInt16(data, pos)
                        Dim cch = BitConverter.ToUInt16(data, pos + 2)
                        Return Encoding.Unicode.GetString(data, off, cch * 2)
                    End Function
        ' Only the user name and password fields are read; unlike SQL Server, integrated (SSPI)
        ' authentication and the LOGIN7 option flags are ignored, and a login passes only if
        ' MariaDB accepts the credentials.
        UserName = field(40)
        Dim pwOff = BitConverter.ToUInt16(data, 44)
        Dim pwLen = BitConverter.ToUInt16(data, 46) * 2
        Dim pw(pwLen - 1) As Byte
        For k = 0 To pwLen - 1
            Dim b = data(pwOff + k) Xor &HA5
            pw(k) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Password = Encoding.Unicode.GetString(pw)
        Database = field(68)
        If requestedSize >= 512 AndAlso requestedSize <= 32767 Then PacketSize = requestedSize

        Dim csb As New MySqlConnectionStringBuilder() With {
            .Server = Program.Options.MariaHost,
            .Port = CUInt(Program.Options.MariaPort),
            .UserID = UserName,
            .Password = Password,
            .Database = Database,
            .CharacterSet = "utf8mb4",
            .ConvertZeroDateTime = True,
            .GuidFormat = MySqlGuidFormat.None,
            .DefaultCommandTimeout = 0,
            .AllowUserVariables = False,
            .SslMode = MySqlSslMode.None
        }
        MariaConnectionString = csb.ConnectionString

        Dim w As New TdsWriter(AddressOf SendPlain, PacketSize, Spid)
        Try
            Using test As New MySqlConnection(MariaConnectionString)
                test.Open()
            End Using
        Catch ex As MySqlException
            Log(String.Format("spid {0}: login of '{1}' refused by MariaDB: {2}", Spid, UserName, ex.Message))
            w.Message(18456, 1, 14, String.Format("Login failed for user '{0}'. ({1})", UserName, ex.Message), False)
            w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
            w.Finish()
            Return False
        End Try

        ' With no database in the login this reports master, where SQL Server would use the
        ' login's default database, while the MariaDB connection itself has no database selected.
        Dim dbName = If(Database = "", "master", Database)
        w.EnvChange(1, dbName, "master")
        w.EnvChangeBytes(7, New Byte() {&H9, &H4, &HD0, &H0, &H34}, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.EnvChange(4, PacketSize.ToString(), "4096")
        w.LoginAck()
        w.Done(TdsWriter.TOKEN_DONE, 0, 0, 0)
        w.Finish()
        Log(String.Format("spid {0}: login '{1}' database '{2}'{3}", Spid, UserName, dbName, If(_clientMars, " (MARS)", "")))
        Return True
    End Function

    ' ---- plain message reading (before the login ends) ----

    Private Class PlainMessage
        Public Type As Byte
        Public Data As Byte()
    End Class

    Private Function ReadPlainMessage() As PlainMessage
        Dim header(7) As Byte
        Dim body As New MemoryStream()
        Dim type As Byte = 0
        Do
            If Not ReadExact(header, 0, 8) Then Return Nothing
            type = header(0)
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim part(length - 9) As Byte
            If Not ReadExact(part, 0, length - 8) Then Return Nothing
            body.Write(part, 0, part.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return New PlainMessage() With {.Type = type, .Data = body.ToArray()}
    End Function

    Private Sub SendPlainMessage(type As Byte, body As Byte())
        Dim packet(7 + body.Length) As Byte
        packet(0) = type
        packet(1) = 1
        packet(2) = CByte((body.Length + 8) >> 8)
        packet(3) = CByte((body.Length + 8) And &HFF)
        packet(4) = CByte(Spid >> 8)
        packet(5) = CByte(Spid And &HFF)
        packet(6) = 1
        Buffer.BlockCopy(body, 0, packet, 8, body.Length)
        SendPlain(packet, packet.Length)
    End Sub

    Private Function ReadByteOrEof() As Integer
        Dim one(0) As Byte
        If Not ReadExact(one, 0, 1) Then Return -1
        Return one(0)
    End Function

    Private Function ReadExact(buffer As Byte(), offset As Integer, count As Integer) As Boolean
        If count > 0 AndAlso _pushback >= 0 Then
            buffer(offset) = CByte(_pushback)
            _pushback = -1
            offset += 1 : count -= 1
        End If
        Do While count > 0
            Dim n = _stream.Read(buffer, offset, count)
            If n <= 0 Then Return False
            offset += n : count -= n
        Loop
        Return True
    End Function

End Class
