' SQL Server stand-in (TDS in front of MariaDB): one session - the whole connection without MARS, or one SMP
' session with MARS - with a MariaDB connection of its own, so that nested readers on one SqlConnection run
' side by side. Requests: SQL batches, RPC (sp_executesql and stored procedures by name, `@Name` given to the
' procedure parameter `p_Name`, missing ones NULL), attention; BACKUP DATABASE writes a mariadb-dump.

Imports System.Collections.Concurrent
Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports MySqlConnector

''' <summary>
''' Holds one MARS session, or the whole connection without MARS. Feed reassembles TDS packets into
''' requests on a queue, and a background worker drains the queue in order. The worker turns each
''' batch or RPC into MariaDB statements on the session's own connection and streams the results
''' through a TdsWriter. Attention sets a cancel flag and cancels the running command at once, and
''' the worker answers it in queue order. Under SMP, sends wait until the client's window allows the
''' next sequence number.
''' </summary>
Friend Class TdsSession

    Private Class Request
        Public Type As Byte
        Public Data As Byte()
    End Class

    Private Class CancelledException
        Inherits Exception
    End Class

    Private ReadOnly _conn As TdsConnection
    Private ReadOnly _id As Integer                 ' SMP session id, -1 without MARS
    Private ReadOnly _queue As New BlockingCollection(Of Request)()
    Private ReadOnly _incoming As New MemoryStream()
    Private _message As New MemoryStream()
    ''' <summary>
    ''' Each session opens its own MariaDB connection, so, unlike SQL Server, where MARS batches on
    ''' one connection share a transaction, a transaction begun in one SMP session is not seen by
    ''' another.
    ''' </summary>
    Private _db As MySqlConnection
    Private _lastUse As DateTime
    Private _activeCommand As MySqlCommand
    Private _cancel As Boolean
    Private _attentionAcked As Boolean
    Private _closed As Boolean

    ' SMP flow control
    Private ReadOnly _lock As New Object()
    Private _sendSeq As UInteger = 1
    Private _sendWindow As UInteger = 4
    Private _recvSeq As UInteger

    Sub New(conn As TdsConnection, id As Integer)
        _conn = conn
        _id = id
        Dim t As New Thread(AddressOf Work) With {.IsBackground = True, .Name = String.Format("tds-{0}-{1}", conn.Spid, id)}
        t.Start()
    End Sub

    ' ---- transport: in ----

    Sub OnSmpHeader(seq As UInteger, window As UInteger)
        SyncLock _lock
            If seq > _recvSeq Then _recvSeq = seq
            _sendWindow = window
            Monitor.PulseAll(_lock)
        End SyncLock
    End Sub

    ''' <summary>Bytes of TDS packets from the client (any cut); whole messages go to the worker.</summary>
    Sub Feed(data As Byte(), offset As Integer, count As Integer)
        _incoming.Write(data, offset, count)
        Dim buf = _incoming.GetBuffer()
        Dim avail = CInt(_incoming.Length)
        Dim pos = 0
        Dim isPartial = False
        Do While avail - pos >= 8
            Dim length = (CInt(buf(pos + 2)) << 8) Or buf(pos + 3)
            If length < 8 OrElse avail - pos < length Then Exit Do
            Dim type = buf(pos)
            Dim eom = (buf(pos + 1) And 1) <> 0
            If type = 6 Then
                ' Attention: stop the running statement; the worker answers with DONE(ATTN) in order.
                _cancel = True
                Dim running = _activeCommand
                If running IsNot Nothing Then
                    Try
                        running.Cancel()
                    Catch
                    End Try
                End If
                _queue.Add(New Request() With {.Type = 6, .Data = New Byte() {}})
            Else
                _message.Write(buf, pos + 8, length - 8)
                If eom Then
                    _queue.Add(New Request() With {.Type = type, .Data = _message.ToArray()})
                    _message = New MemoryStream()
                Else
                    isPartial = True
                End If
            End If
            pos += length
        Loop
        Dim rest = avail - pos
        Buffer.BlockCopy(buf, pos, buf, 0, rest)
        _incoming.SetLength(rest)
        ' A request of several packets: widen the client's window now instead of with the answer.
        If isPartial AndAlso _id >= 0 Then SendAck()
    End Sub

    Sub Close()
        _closed = True
        SyncLock _lock
            Monitor.PulseAll(_lock)
        End SyncLock
        Try
            _queue.CompleteAdding()
        Catch
        End Try
    End Sub

    ' ---- transport: out ----

    Private ReadOnly Property Window As UInteger
        Get
            Return _recvSeq + 16UI
        End Get
    End Property

    Private Sub SendAck()
        Dim seq, window As UInteger
        SyncLock _lock
            seq = _sendSeq - 1UI
            window = Me.Window
        End SyncLock
        _conn.SendSmp(_id, 2, seq, window, Nothing, 0)
    End Sub

    Private Sub SendPacket(buffer As Byte(), count As Integer)
        If _id < 0 Then
            _conn.SendPlain(buffer, count)
            Return
        End If
        Dim seq, window As UInteger
        SyncLock _lock
            Do While _sendSeq >= _sendWindow AndAlso Not _closed
                Monitor.Wait(_lock, 1000)
            Loop
            If _closed Then Throw New IOException("session closed")
            seq = _sendSeq
            window = Me.Window
            _sendSeq += 1UI
        End SyncLock
        _conn.SendSmp(_id, 8, seq, window, buffer, count)
    End Sub

    Private Function NewWriter() As TdsWriter
        Return New TdsWriter(AddressOf SendPacket, _conn.PacketSize, _conn.Spid)
    End Function

    ' ---- worker ----

    Private Sub Work()
        Try
            For Each req In _queue.GetConsumingEnumerable()
                If _closed Then Exit For
                Try
                    Select Case req.Type
                        Case 1 : HandleBatch(req.Data)
                        Case 3 : HandleRpc(req.Data)
                        Case 6 : HandleAttention()
                        ' Only SQL batches, RPC and attention are served; unlike SQL Server, bulk
                        ' load and transaction manager requests get an error here.
                        Case Else : HandleUnsupported(req.Type)
                    End Select
                Catch ex As IOException
                    Exit For
                Catch ex As Exception
                    Log(String.Format("spid {0} session {1}: {2}", _conn.Spid, _id, ex))
                    Try
                        Dim w = NewWriter()
                        w.Message(50000, 1, 16, "SQL Server stand-in: " & ex.Message, False)
                        w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
                        w.Finish()
                    Catch
                    End Try
                End Try
            Next
        Finally
            If _db IsNot Nothing Then
                Try
                    _db.Dispose()
                Catch
                End Try
            End If
        End Try
    End Sub

    Private Sub HandleAttention()
        If _attentionAcked Then
            _attentionAcked = False
        Else
            Dim w = NewWriter()
            w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ATTN, 0, 0)
            w.Finish()
        End If
        _cancel = False
    End Sub

    Private Sub AckCancelled(w As TdsWriter)
        w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ATTN, 0, 0)
        w.Finish()
        _attentionAcked = True
    End Sub

    Private Sub HandleUnsupported(type As Byte)
        Dim w = NewWriter()
        w.Message(50000, 1, 16, String.Format("SQL Server stand-in: TDS request type {0} is not supported.", type), False)
        w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
        w.Finish()
    End Sub

    Private Function Db() As MySqlConnection
        ' MariaDB drops connections left idle past its wait_timeout; SQL Server's stay. Check after a pause.
        If _db IsNot Nothing AndAlso _db.State = ConnectionState.Open AndAlso (DateTime.UtcNow - _lastUse).TotalSeconds > 30 AndAlso Not _db.Ping() Then
            _db.Dispose()
            _db = Nothing
        End If
        _lastUse = DateTime.UtcNow
        If _db Is Nothing OrElse _db.State <> ConnectionState.Open Then
            If _db IsNot Nothing Then _db.Dispose()
            _db = New MySqlConnection(_conn.MariaConnectionString)
            _db.Open()
        End If
        Return _db
    End Function

    ' ---- SQL batch ----

    Private Sub HandleBatch(data As Byte())
        Dim r As New TdsReader(data)
        r.SkipAllHeaders()
        Dim sql = Encoding.Unicode.GetString(data, r.Pos, data.Length - r.Pos)
        Dim w = NewWriter()
        Try
            Dim ok = RunSql(w, sql, Nothing, TdsWriter.TOKEN_DONE)
            w.Done(TdsWriter.TOKEN_DONE, If(ok, 0, TdsWriter.DONE_ERROR), 0, 0)
            w.Finish()
        Catch ex As CancelledException
            AckCancelled(w)
        End Try
    End Sub

    ' ---- RPC ----

    Private Sub HandleRpc(data As Byte())
        Dim r As New TdsReader(data)
        r.SkipAllHeaders()
        Dim w = NewWriter()
        Try
            Do
                Dim name As String
                Dim procId = 0
                Dim nameLen = r.ReadUInt16()
                If nameLen = &HFFFF Then
                    procId = r.ReadUInt16()
                    name = "#" & procId
                Else
                    name = r.ReadUnicode(nameLen)
                End If
                r.ReadUInt16()      ' option flags
                Dim params As New List(Of RpcParameter)()
                Do While Not r.AtEnd AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &H80
                    params.Add(r.ReadParameter())
                Loop
                Dim more = Not r.AtEnd
                If more Then r.Pos += 1

                Dim ok As Boolean
                If procId = 10 OrElse BareName(name).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    Dim stmt = If(params.Count > 0, Convert.ToString(params(0).Value), "")
                    ' The parameter definition string (the second argument) is skipped and values
                    ' bind by name; unlike SQL Server's sp_executesql, no output parameter values
                    ' are sent back.
                    ok = RunSql(w, stmt, params.Skip(2).ToList(), TdsWriter.TOKEN_DONEINPROC)
                ElseIf procId <> 0 Then
                    ' Other system procedure ids, such as the prepare and execute family that SQL
                    ' Server handles, are refused.
                    w.Message(50000, 1, 16, String.Format("SQL Server stand-in: system procedure id {0} is not supported.", procId), False)
                    ok = False
                Else
                    ok = RunProcedure(w, BareName(name), params)
                End If
                ' The return status is always 0 here, whereas SQL Server reports the procedure's
                ' own RETURN value.
                If ok Then w.ReturnStatus(0)
                w.Done(TdsWriter.TOKEN_DONEPROC, If(more, TdsWriter.DONE_MORE, 0) Or If(ok, 0, TdsWriter.DONE_ERROR), 0, 0)
                If Not more Then Exit Do
            Loop
            w.Finish()
        Catch ex As CancelledException
            AckCancelled(w)
        End Try
    End Sub

    ''' <summary>dbo.spX, [dbo].[spX], spX -> spX</summary>
    Private Shared Function BareName(name As String) As String
        Dim parts = name.Split("."c)
        Return parts(parts.Length - 1).Trim().Trim("["c, "]"c)
    End Function

    Private Function RunProcedure(w As TdsWriter, proc As String, params As List(Of RpcParameter)) As Boolean
        Dim procParams As New List(Of String)()
        Dim exists = False
        Try
            Using cmd As New MySqlCommand(
                "SELECT p.PARAMETER_NAME FROM information_schema.ROUTINES r " &
                "LEFT JOIN information_schema.PARAMETERS p ON p.SPECIFIC_SCHEMA = r.ROUTINE_SCHEMA " &
                "AND p.SPECIFIC_NAME = r.ROUTINE_NAME AND p.ROUTINE_TYPE = 'PROCEDURE' AND p.ORDINAL_POSITION > 0 " &
                "WHERE r.ROUTINE_SCHEMA = DATABASE() AND r.ROUTINE_NAME = @n AND r.ROUTINE_TYPE = 'PROCEDURE' " &
                "ORDER BY p.ORDINAL_POSITION", Db())
                cmd.Parameters.AddWithValue("@n", proc)
                Using rdr = cmd.ExecuteReader()
                    Do While rdr.Read()
                        exists = True
                        If Not rdr.IsDBNull(0) Then procParams.Add(rdr.GetString(0))
                    Loop
                End Using
            End Using
        Catch ex As MySqlException
            WriteError(w, ex, TdsWriter.TOKEN_DONEINPROC, proc)
            Return False
        End Try
        If Not exists Then
            w.Message(2812, 62, 16, String.Format("Could not find stored procedure '{0}'.", proc), False)
            Return False
        End If

        Dim matches = Function(clientName As String, procParam As String)
                          Dim n = clientName.TrimStart("@"c)
                          Return procParam.Equals("p_" & n, StringComparison.OrdinalIgnoreCase) OrElse
                                 procParam.Equals(n, StringComparison.OrdinalIgnoreCase)
                      End Function
        For Each p In params
            If Not procParams.Any(Function(pp) matches(p.Name, pp)) Then
                w.Message(8145, 2, 16, String.Format("{0} is not a parameter for procedure {1}.", p.Name, proc), False, proc)
                Return False
            End If
        Next
        Dim args As New List(Of String)()
        Dim values As New List(Of RpcParameter)()
        For Each pp In procParams
            Dim given = params.FirstOrDefault(Function(p) matches(p.Name, pp))
            If given Is Nothing Then
                ' A procedure parameter the client did not send is passed as NULL, where SQL
                ' Server would use the parameter's default or raise error 201.
                args.Add("NULL")
            Else
                Dim argName = "@__arg" & args.Count
                args.Add(argName)
                values.Add(New RpcParameter() With {.Name = argName, .Value = given.Value})
            End If
        Next
        ' Arguments are bound as inputs only, so, unlike SQL Server, OUT parameter values never
        ' reach the client.
        Dim callText = "CALL `" & proc.Replace("`", "``") & "`(" & String.Join(", ", args) & ")"
        Return Execute(w, callText, values, TdsWriter.TOKEN_DONEINPROC, True, proc)
    End Function

    ' ---- running statements ----

    Private Function RunSql(w As TdsWriter, sql As String, params As List(Of RpcParameter), doneToken As Byte) As Boolean
        Dim backup = Regex.Match(sql, "^\s*BACKUP\s+DATABASE\s+(?:\[(?<db>[^\]]+)\]|(?<db>[\w$]+))\s+TO\s+DISK\s*=\s*N?'(?<file>(?:[^']|'')*)'(?<rest>.*)$",
                                 RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If backup.Success Then
            Return RunBackup(w, backup.Groups("db").Value, backup.Groups("file").Value.Replace("''", "'"), backup.Groups("rest").Value, doneToken)
        End If
        Dim statements As List(Of String)
        Try
            statements = TSqlTranslator.Translate(sql)
        Catch ex As Exception
            w.Message(102, 1, 15, "SQL Server stand-in could not read the statement: " & ex.Message, False)
            w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_ERROR, 0, 0)
            Return False
        End Try
        For Each stmt In statements
            Dim verb = TSqlTranslator.FirstWord(stmt)
            Dim isQuery = verb = "SELECT" OrElse verb = "CALL" OrElse verb = "SHOW" OrElse verb = "WITH" OrElse verb = "(" OrElse
                          verb = "DESCRIBE" OrElse verb = "EXPLAIN" OrElse verb = "VALUES"
            If Not Execute(w, stmt, params, doneToken, isQuery, "") Then Return False
        Next
        Return True
    End Function

    ''' <summary>Runs one MariaDB statement, writing its result sets or its rows-affected count.</summary>
    Private Function Execute(w As TdsWriter, stmt As String, params As List(Of RpcParameter), doneToken As Byte,
                             isQuery As Boolean, procName As String) As Boolean
        If Program.Options.Trace Then
            Log(String.Format("spid {0} session {1}: {2}{3}", _conn.Spid, _id, stmt,
                If(params Is Nothing OrElse params.Count = 0, "", "  -- " & String.Join(", ", params.Select(Function(p) p.Name & "=" & FormatValue(p.Value))))))
        End If
        Try
            Using cmd As New MySqlCommand(stmt, Db())
                If params IsNot Nothing Then
                    For Each p In params
                        Dim n = If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)
                        If Not cmd.Parameters.Contains(n) Then cmd.Parameters.AddWithValue(n, p.Value)
                    Next
                End If
                _activeCommand = cmd
                If _cancel Then Throw New CancelledException()
                If isQuery Then
                    Using rdr = cmd.ExecuteReader()
                        Do
                            If rdr.FieldCount > 0 Then WriteResultSet(w, rdr, doneToken)
                        Loop While rdr.NextResult()
                    End Using
                Else
                    Dim n = cmd.ExecuteNonQuery()
                    Dim verb = TSqlTranslator.FirstWord(stmt)
                    Dim curCmd = If(verb = "INSERT" OrElse verb = "REPLACE", TdsWriter.CMD_INSERT,
                                 If(verb = "UPDATE", TdsWriter.CMD_UPDATE, If(verb = "DELETE", TdsWriter.CMD_DELETE, 0)))
                    If curCmd <> 0 Then
                        w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_COUNT, curCmd, Math.Max(0, n))
                    Else
                        w.Done(doneToken, TdsWriter.DONE_MORE, 0, 0)
                    End If
                End If
            End Using
        Catch ex As MySqlException
            If _cancel Then Throw New CancelledException()
            WriteError(w, ex, doneToken, procName)
            Return False
        Finally
            _activeCommand = Nothing
        End Try
        Return True
    End Function

    Private Sub WriteResultSet(w As TdsWriter, rdr As MySqlDataReader, doneToken As Byte)
        Dim schema = rdr.GetColumnSchema()
        Dim cols As New List(Of ResultColumn)()
        For i = 0 To rdr.FieldCount - 1
            Dim sc = schema(i)
            cols.Add(ResultColumn.FromMaria(rdr.GetName(i), rdr.GetFieldType(i), rdr.GetDataTypeName(i),
                                            If(sc.ColumnSize, 0), If(sc.NumericPrecision, 0), If(sc.NumericScale, 0)))
        Next
        ResultColumn.WriteMetadata(w, cols)
        Dim values(cols.Count - 1) As Object
        Dim rows As Long = 0
        Do While rdr.Read()
            If _cancel Then Throw New CancelledException()
            rdr.GetValues(values)
            w.WriteByte(&HD1)
            For i = 0 To cols.Count - 1
                cols(i).WriteValue(w, values(i))
            Next
            rows += 1
        Loop
        w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_COUNT, TdsWriter.CMD_SELECT, rows)
    End Sub

    Private Sub WriteError(w As TdsWriter, ex As MySqlException, doneToken As Byte, Optional procName As String = "")
        If Program.Options.Trace Then Log(String.Format("spid {0} session {1}: MariaDB error {2}: {3}", _conn.Spid, _id, ex.Number, ex.Message))
        ' MariaDB's own error number is passed through as the SQL Server error number, so the
        ' codes differ from what SQL Server would send for the same fault.
        w.Message(If(ex.Number > 0, ex.Number, 50000), 1, 16, ex.Message, False, procName)
        w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_ERROR, 0, 0)
    End Sub

    Private Shared Function FormatValue(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return "NULL"
        If TypeOf v Is String Then Return "'" & CStr(v) & "'"
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss")
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    ' ---- BACKUP DATABASE [db] TO DISK = N'file' ----

    Private Function RunBackup(w As TdsWriter, database As String, file As String, rest As String, doneToken As Byte) As Boolean
        ' The client names the file in its own (Windows) form; as Mono's MONO_IOMAP does, drop a drive letter.
        Dim path = file.Replace("\"c, "/"c)
        If Regex.IsMatch(path, "^[A-Za-z]:/") Then path = path.Substring(2)
        ' Unlike SQL Server, which writes a native backup file, this writes the mariadb-dump text
        ' output to the given path.
        Dim psi As New ProcessStartInfo("mariadb-dump") With {
            .RedirectStandardError = True,
            .RedirectStandardOutput = True,
            .UseShellExecute = False
        }
        For Each a In {"--host=" & Program.Options.MariaHost, "--port=" & Program.Options.MariaPort, "--user=" & _conn.UserName,
                       "--single-transaction", "--routines", "--triggers", "--result-file=" & path, database}
            psi.ArgumentList.Add(a)
        Next
        psi.Environment("MYSQL_PWD") = _conn.Password
        If Program.Options.Trace Then Log(String.Format("spid {0}: BACKUP DATABASE {1} -> {2}", _conn.Spid, database, path))
        Dim errText As String
        Dim exitCode As Integer
        Try
            Using p = Process.Start(psi)
                Dim errTask = p.StandardError.ReadToEndAsync()
                p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                errText = errTask.Result.Trim()
                exitCode = p.ExitCode
            End Using
        Catch ex As Exception
            errText = ex.Message
            exitCode = -1
        End Try
        If exitCode <> 0 OrElse Not IO.File.Exists(path) Then
            w.Message(3201, 1, 16, String.Format("Cannot open backup device '{0}'. {1}", file, errText), False)
            w.Message(3013, 1, 16, "BACKUP DATABASE is terminating abnormally.", False)
            w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_ERROR, 0, 0)
            Return False
        End If
        Dim stats = Regex.Match(rest, "STATS\s*=\s*(\d+)", RegexOptions.IgnoreCase)
        ' All STATS progress messages are sent after the dump has finished, not while the backup
        ' runs as on SQL Server.
        If stats.Success Then
            Dim stepPct = Math.Max(1, Math.Min(100, Integer.Parse(stats.Groups(1).Value)))
            For pct = stepPct To 100 Step stepPct
                w.Message(3211, 1, 0, String.Format("{0} percent processed.", pct), True)
            Next
            If 100 Mod stepPct <> 0 Then w.Message(3211, 1, 0, "100 percent processed.", True)
        End If
        w.Message(3014, 1, 0, String.Format("BACKUP DATABASE successfully processed database '{0}' to '{1}'.", database, file), True)
        w.Done(doneToken, TdsWriter.DONE_MORE, 0, 0)
        Return True
    End Function

End Class
