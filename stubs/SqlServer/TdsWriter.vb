' SQL Server stand-in (TDS in front of MariaDB): writes one response message - the token stream
' (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE/DONEPROC/DONEINPROC, RETURNSTATUS, ERROR/INFO) - cut
' into TDS packets of the negotiated size and handed to the transport (plain TCP or an SMP session).

Imports System.Text

''' <summary>
''' Buffers token bytes and sends them in packets of the negotiated size, with Finish flagging the
''' last packet as the end of the message.
''' </summary>
Friend Class TdsWriter

    Public Const TOKEN_DONE As Byte = &HFD, TOKEN_DONEPROC As Byte = &HFE, TOKEN_DONEINPROC As Byte = &HFF
    Public Const DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2, DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20
    Public Const CMD_SELECT As Integer = &HC1, CMD_INSERT As Integer = &HC3, CMD_DELETE As Integer = &HC4, CMD_UPDATE As Integer = &HC5

    Public Delegate Sub PacketSender(buffer As Byte(), count As Integer)

    Private ReadOnly _send As PacketSender
    Private ReadOnly _size As Integer
    Private ReadOnly _spid As Integer
    Private ReadOnly _buf As Byte()
    Private _pos As Integer = 8
    Private _packetId As Integer = 1
    Private _finished As Boolean

    Sub New(send As PacketSender, packetSize As Integer, spid As Integer)
        _send = send
        _size = packetSize
        _spid = spid
        _buf = New Byte(packetSize - 1) {}
    End Sub

    ' ---- packets ----

    Private Sub FlushPacket(last As Boolean)
        _buf(0) = 4
        _buf(1) = If(last, CByte(1), CByte(0))
        _buf(2) = CByte(_pos >> 8)
        _buf(3) = CByte(_pos And &HFF)
        _buf(4) = CByte((_spid >> 8) And &HFF)
        _buf(5) = CByte(_spid And &HFF)
        _buf(6) = CByte(_packetId And &HFF)
        _buf(7) = 0
        _packetId += 1
        _send(_buf, _pos)
        _pos = 8
    End Sub

    Sub Finish()
        If _finished Then Return
        _finished = True
        FlushPacket(True)
    End Sub

    ' ---- primitives ----

    Sub WriteByte(b As Integer)
        If _pos >= _size Then FlushPacket(False)
        _buf(_pos) = CByte(b And &HFF)
        _pos += 1
    End Sub

    Sub WriteBytes(data As Byte(), offset As Integer, count As Integer)
        Do While count > 0
            If _pos >= _size Then FlushPacket(False)
            Dim n = Math.Min(count, _size - _pos)
            Buffer.BlockCopy(data, offset, _buf, _pos, n)
            _pos += n : offset += n : count -= n
        Loop
    End Sub

    Sub WriteBytes(data As Byte())
        WriteBytes(data, 0, data.Length)
    End Sub

    Sub WriteUInt16(v As Integer)
        WriteByte(v And &HFF)
        WriteByte((v >> 8) And &HFF)
    End Sub

    Sub WriteInt32(v As Integer)
        WriteByte(v And &HFF)
        WriteByte((v >> 8) And &HFF)
        WriteByte((v >> 16) And &HFF)
        WriteByte((v >> 24) And &HFF)
    End Sub

    Sub WriteInt64(v As Long)
        For i = 0 To 7
            WriteByte(CInt((v >> (8 * i)) And &HFFL))
        Next
    End Sub

    Sub WriteBVarChar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        WriteByte(s.Length)
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub WriteUsVarChar(s As String)
        If s.Length > 65535 Then s = s.Substring(0, 65535)
        WriteUInt16(s.Length)
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ---- tokens ----

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        WriteByte(token)
        WriteUInt16(status)
        WriteUInt16(curCmd)
        WriteInt64(count)
    End Sub

    Sub ReturnStatus(value As Integer)
        WriteByte(&H79)
        WriteInt32(value)
    End Sub

    ''' <summary>ERROR (0xAA) or INFO (0xAB) token.</summary>
    Sub Message(number As Integer, state As Integer, severity As Integer, text As String, isInfo As Boolean, Optional procName As String = "")
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim server = "SQLSTANDIN"
        Dim length = 4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + procName.Length * 2 + 4
        WriteByte(If(isInfo, &HAB, &HAA))
        WriteUInt16(length)
        WriteInt32(number)
        WriteByte(state)
        WriteByte(severity)
        WriteUsVarChar(text)
        WriteBVarChar(server)
        WriteBVarChar(procName)
        WriteInt32(1)
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        WriteByte(&HE3)
        WriteUInt16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
        WriteByte(type)
        WriteBVarChar(newValue)
        WriteBVarChar(oldValue)
    End Sub

    Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        WriteByte(&HE3)
        WriteUInt16(1 + 1 + newValue.Length + 1 + oldValue.Length)
        WriteByte(type)
        WriteByte(newValue.Length)
        WriteBytes(newValue)
        WriteByte(oldValue.Length)
        WriteBytes(oldValue)
    End Sub

    Sub LoginAck()
        Dim prog = "Microsoft SQL Server"
        WriteByte(&HAD)
        WriteUInt16(1 + 4 + 1 + prog.Length * 2 + 4)
        WriteByte(1)                                        ' SQL_TSQL
        ' TDS 7.4 and version 11.0.2100 are always acknowledged whatever the client asked for,
        ' unlike SQL Server, which acknowledges the negotiated version.
        WriteBytes(New Byte() {&H74, &H0, &H0, &H4})        ' TDS 7.4
        WriteBVarChar(prog)
        WriteBytes(New Byte() {11, 0, 8, &H34})             ' 11.0.2100
    End Sub

End Class
