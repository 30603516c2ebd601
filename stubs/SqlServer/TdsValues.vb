' SQL Server stand-in (TDS in front of MariaDB): TDS values both ways.
' TdsReader decodes requests: ALL_HEADERS, RPC parameters with their TYPE_INFO (int, bigint, bit, float, real,
' money, datetime, decimal, date/time, nvarchar, varchar, ntext, text, varbinary, uniqueidentifier).
' ResultColumn describes a MariaDB result column in the TDS type the callers read (nullable INTN, BITN,
' FLTN, DECIMALN, DATETIMN, TIMEN, NVARCHAR, NTEXT, BIGVARBINARY, IMAGE) and writes its values into ROW tokens.

Imports System.Numerics
Imports System.Text

''' <summary>
''' Decodes TDS RPC parameters into plain .NET values, and describes MariaDB result columns as TDS
''' columns whose values it writes into ROW tokens; unlike SQL Server, it reads only the parameter
''' types listed in ReadValue, and it reports every result column as nullable with a TDS type chosen
''' from the .NET type rather than from the declared column type.
''' </summary>
Friend Class RpcParameter
    Public Name As String
    Public Value As Object
    Public IsOutput As Boolean
End Class

Friend Class TdsReader

    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Sub New(data As Byte())
        Me.Data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Function ReadByte() As Byte
        Pos += 1
        Return Data(Pos - 1)
    End Function

    Function ReadUInt16() As Integer
        Dim v = BitConverter.ToUInt16(Data, Pos)
        Pos += 2
        Return v
    End Function

    Function ReadInt32() As Integer
        Dim v = BitConverter.ToInt32(Data, Pos)
        Pos += 4
        Return v
    End Function

    Function ReadUInt32() As UInteger
        Dim v = BitConverter.ToUInt32(Data, Pos)
        Pos += 4
        Return v
    End Function

    Function ReadInt64() As Long
        Dim v = BitConverter.ToInt64(Data, Pos)
        Pos += 8
        Return v
    End Function

    Function ReadBytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Function ReadUnicode(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    ''' <summary>Skips the ALL_HEADERS block that starts SQL batches and RPC requests (TDS 7.2+).</summary>
    Sub SkipAllHeaders()
        If Data.Length - Pos < 4 Then Return
        Dim total = BitConverter.ToInt32(Data, Pos)
        If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
    End Sub

    ' ---- RPC parameters ----

    Private Class TypeInfo
        Public Type As Byte
        Public MaxLen As Integer
        Public Precision As Integer
        Public Scale As Integer
    End Class

    Function ReadParameter() As RpcParameter
        Dim p As New RpcParameter()
        p.Name = ReadUnicode(ReadByte())
        Dim status = ReadByte()
        p.IsOutput = (status And 1) <> 0
        Dim ti = ReadTypeInfo()
        p.Value = ReadValue(ti)
        Return p
    End Function

    Private Function ReadTypeInfo() As TypeInfo
        Dim ti As New TypeInfo() With {.Type = ReadByte()}
        Select Case ti.Type
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F          ' GUID, INTN, BITN, FLTN, MONEYN, DATETIMN
                ti.MaxLen = ReadByte()
            Case &H6A, &H6C                                  ' DECIMALN, NUMERICN
                ti.MaxLen = ReadByte()
                ti.Precision = ReadByte()
                ti.Scale = ReadByte()
            Case &H29, &H2A, &H2B                            ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                ti.Scale = ReadByte()
            Case &HA5, &HAD                                  ' BIGVARBINARY, BIGBINARY
                ti.MaxLen = ReadUInt16()
            Case &HA7, &HAF, &HE7, &HEF                      ' BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR
                ti.MaxLen = ReadUInt16()
                ' The collation is skipped, so varchar and char parameters are always decoded as
                ' Latin-1 below, unlike SQL Server, which uses the code page of the collation that
                ' was sent.
                Pos += 5                                     ' collation
            Case &H23, &H63                                  ' TEXT, NTEXT
                ti.MaxLen = ReadInt32()
                Pos += 5
            Case &H22                                        ' IMAGE
                ti.MaxLen = ReadInt32()
            Case &HF1                                        ' XML
                If ReadByte() <> 0 Then
                    ReadUnicode(ReadByte()) : ReadUnicode(ReadByte()) : ReadUnicode(ReadUInt16())
                End If
                ti.MaxLen = &HFFFF
        End Select
        Return ti
    End Function

    Private Function ReadValue(ti As TypeInfo) As Object
        Select Case ti.Type
            Case &H1F : Return DBNull.Value                  ' NULL
            Case &H30 : Return CInt(ReadByte())              ' INT1
            Case &H32 : Return ReadByte() <> 0               ' BIT
            Case &H34 : Return CInt(BitConverter.ToInt16(ReadBytes(2), 0))
            Case &H38 : Return ReadInt32()
            Case &H7F : Return ReadInt64()
            Case &H3B : Return CDbl(BitConverter.ToSingle(ReadBytes(4), 0))
            Case &H3E : Return BitConverter.ToDouble(ReadBytes(8), 0)
            Case &H3C : Return ReadMoney(8)
            Case &H7A : Return ReadMoney(4)
            Case &H3D : Return ReadDateTime(8)
            Case &H3A : Return ReadDateTime(4)
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F, &H6A, &H6C, &H28, &H29, &H2A, &H2B
                Dim len = ReadByte()
                If len = 0 Then Return DBNull.Value
                Select Case ti.Type
                    Case &H24 : Return New Guid(ReadBytes(16)).ToString()
                    Case &H26
                        Select Case len
                            Case 1 : Return CInt(ReadByte())
                            Case 2 : Return CInt(BitConverter.ToInt16(ReadBytes(2), 0))
                            Case 4 : Return ReadInt32()
                            Case Else : Return ReadInt64()
                        End Select
                    Case &H68 : Return ReadByte() <> 0
                    Case &H6D
                        If len = 4 Then Return CDbl(BitConverter.ToSingle(ReadBytes(4), 0))
                        Return BitConverter.ToDouble(ReadBytes(8), 0)
                    Case &H6E : Return ReadMoney(len)
                    Case &H6F : Return ReadDateTime(len)
                    Case &H6A, &H6C
                        Dim sign = ReadByte()
                        Dim mag = ReadBytes(len - 1)
                        Dim big As New BigInteger(mag, isUnsigned:=True, isBigEndian:=False)
                        Dim d = CType(big, Decimal) / CType(BigInteger.Pow(10, ti.Scale), Decimal)
                        Return If(sign = 1, d, -d)
                    Case &H28 : Return ReadDate()
                    Case &H29 : Return ReadTime(len, ti.Scale)
                    Case &H2A
                        Dim t = ReadTime(len - 3, ti.Scale)
                        Return ReadDate().Add(t)
                    Case Else   ' &H2B DATETIMEOFFSET: local time = UTC + offset
                        Dim t = ReadTime(len - 5, ti.Scale)
                        Dim utc = ReadDate().Add(t)
                        Dim offsetMinutes = CInt(BitConverter.ToInt16(ReadBytes(2), 0))
                        ' SQL Server keeps the offset as part of a datetimeoffset value, but here
                        ' it is added to the UTC time and then dropped, so the caller gets a
                        ' DateTime with no offset.
                        Return utc.AddMinutes(offsetMinutes)
                End Select
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF, &HF1
                Dim bytes As Byte()
                If ti.MaxLen = &HFFFF Then
                    bytes = ReadPlp()
                Else
                    Dim len = ReadUInt16()
                    If len = &HFFFF Then Return DBNull.Value
                    bytes = ReadBytes(len)
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Select Case ti.Type
                    Case &HA5, &HAD : Return bytes
                    Case &HA7, &HAF : Return Encoding.Latin1.GetString(bytes)
                    Case Else : Return Encoding.Unicode.GetString(bytes)
                End Select
            Case &H23, &H63, &H22
                Dim len = ReadInt32()
                If len = -1 Then Return DBNull.Value
                Dim bytes = ReadBytes(len)
                Select Case ti.Type
                    Case &H23 : Return Encoding.Latin1.GetString(bytes)
                    Case &H63 : Return Encoding.Unicode.GetString(bytes)
                    Case Else : Return bytes
                End Select
        End Select
        ' Any other type, such as sql_variant or a table-valued parameter, ends here with an
        ' exception, whereas SQL Server would accept it.
        Throw New NotSupportedException(String.Format("TDS parameter type 0x{0:X2} is not supported by the stand-in", ti.Type))
    End Function

    Private Function ReadPlp() As Byte()
        Dim total = ReadInt64()
        If total = -1 Then Return Nothing
        Dim ms As New IO.MemoryStream()
        Do
            Dim chunk = ReadInt32()
            If chunk = 0 Then Exit Do
            ms.Write(Data, Pos, chunk)
            Pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Function ReadMoney(len As Integer) As Decimal
        If len = 4 Then Return CDec(ReadInt32()) / 10000D
        Dim hi = CLng(ReadInt32())
        Dim lo = CLng(ReadUInt32())
        Return CDec((hi << 32) Or lo) / 10000D
    End Function

    Private Function ReadDateTime(len As Integer) As DateTime
        Dim baseDate As New DateTime(1900, 1, 1)
        If len = 4 Then
            Dim days = ReadUInt16()
            Dim minutes = ReadUInt16()
            Return baseDate.AddDays(days).AddMinutes(minutes)
        End If
        Dim d = ReadInt32()
        Dim ticks300 = CLng(ReadUInt32())
        Return baseDate.AddDays(d).AddTicks(CLng(Math.Round(ticks300 * 10000000.0 / 300.0)))
    End Function

    Private Function ReadDate() As DateTime
        Dim b = ReadBytes(3)
        Dim days = b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
        Return DateTime.MinValue.AddDays(days)
    End Function

    Private Function ReadTime(len As Integer, scale As Integer) As TimeSpan
        Dim b = ReadBytes(len)
        Dim v As Long = 0
        For i = len - 1 To 0 Step -1
            v = (v << 8) Or b(i)
        Next
        For i = scale To 6
            v *= 10
        Next
        Return TimeSpan.FromTicks(v)
    End Function

End Class

Friend Enum ColumnKind
    Int4
    Int8
    Bit
    Real
    Float
    DecimalN
    DateTimeN
    TimeN
    NVarChar
    NText
    VarBinary
    Image
End Enum

Friend Class ResultColumn

    Public Name As String
    Public Kind As ColumnKind
    Public MaxLen As Integer
    Public Precision As Integer
    Public Scale As Integer

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private Shared ReadOnly MinSqlDate As New DateTime(1753, 1, 1)

    ''' <summary>The TDS type for a MariaDB column, from its .NET type and MariaDB type name.</summary>
    Shared Function FromMaria(name As String, type As Type, typeName As String, size As Integer, precision As Integer, scale As Integer) As ResultColumn
        Dim c As New ResultColumn() With {.Name = name}
        typeName = If(typeName, "").ToUpperInvariant()
        If type Is GetType(Boolean) OrElse (typeName = "BIT" AndAlso size <= 1) Then
            c.Kind = ColumnKind.Bit
        ElseIf type Is GetType(SByte) OrElse type Is GetType(Byte) OrElse type Is GetType(Short) OrElse
               type Is GetType(UShort) OrElse type Is GetType(Integer) Then
            c.Kind = ColumnKind.Int4
        ElseIf type Is GetType(UInteger) OrElse type Is GetType(Long) OrElse type Is GetType(ULong) Then
            c.Kind = ColumnKind.Int8
        ElseIf type Is GetType(Single) Then
            c.Kind = ColumnKind.Real
        ElseIf type Is GetType(Double) Then
            c.Kind = ColumnKind.Float
        ElseIf type Is GetType(Decimal) Then
            c.Kind = ColumnKind.DecimalN
            c.Scale = Math.Max(0, Math.Min(scale, 28))
            c.Precision = Math.Max(c.Scale + 1, Math.Min(Math.Max(precision, 1), 38))
        ElseIf type Is GetType(DateTime) OrElse type Is GetType(DateOnly) Then
            c.Kind = ColumnKind.DateTimeN
        ElseIf type Is GetType(TimeSpan) Then
            c.Kind = ColumnKind.TimeN
        ElseIf type Is GetType(Byte()) Then
            If size > 0 AndAlso size <= 8000 Then
                c.Kind = ColumnKind.VarBinary
            Else
                c.Kind = ColumnKind.Image
            End If
        Else
            If size <= 4000 Then
                c.Kind = ColumnKind.NVarChar
                c.MaxLen = Math.Max(1, size) * 2
            Else
                c.Kind = ColumnKind.NText
            End If
        End If
        Return c
    End Function

    Shared Sub WriteMetadata(w As TdsWriter, cols As IList(Of ResultColumn))
        w.WriteByte(&H81)
        w.WriteUInt16(cols.Count)
        For Each c In cols
            w.WriteInt32(0)             ' UserType
            ' Every column is flagged nullable whatever the MariaDB column allows, whereas SQL
            ' Server reports each column's real nullability.
            w.WriteUInt16(&H9)          ' nullable, updateable unknown
            Select Case c.Kind
                ' 8-, 16- and 32-bit integer columns all go out as 4-byte INTN, and every DECIMALN
                ' is sent as 17 bytes, whereas SQL Server sizes these from the column's declared
                ' type and precision.
                Case ColumnKind.Int4 : w.WriteByte(&H26) : w.WriteByte(4)
                Case ColumnKind.Int8 : w.WriteByte(&H26) : w.WriteByte(8)
                Case ColumnKind.Bit : w.WriteByte(&H68) : w.WriteByte(1)
                Case ColumnKind.Real : w.WriteByte(&H6D) : w.WriteByte(4)
                Case ColumnKind.Float : w.WriteByte(&H6D) : w.WriteByte(8)
                Case ColumnKind.DecimalN : w.WriteByte(&H6A) : w.WriteByte(17) : w.WriteByte(c.Precision) : w.WriteByte(c.Scale)
                ' Date-only and datetime columns alike go out as 8-byte DATETIMN, and time columns
                ' as TIMEN with scale 7, instead of SQL Server's date, datetime2 or declared time
                ' scale.
                Case ColumnKind.DateTimeN : w.WriteByte(&H6F) : w.WriteByte(8)
                Case ColumnKind.TimeN : w.WriteByte(&H29) : w.WriteByte(7)
                Case ColumnKind.NVarChar : w.WriteByte(&HE7) : w.WriteUInt16(c.MaxLen) : w.WriteBytes(Collation)
                Case ColumnKind.VarBinary : w.WriteByte(&HA5) : w.WriteUInt16(8000)
                Case ColumnKind.NText, ColumnKind.Image
                    If c.Kind = ColumnKind.NText Then
                        w.WriteByte(&H63) : w.WriteInt32(&H7FFFFFFE) : w.WriteBytes(Collation)
                    Else
                        w.WriteByte(&H22) : w.WriteInt32(&H7FFFFFFF)
                    End If
                    w.WriteByte(1)              ' table name: one part
                    ' The table name is always the single part "t", unlike SQL Server, which sends
                    ' the column's real table name.
                    w.WriteUsVarChar("t")
            End Select
            w.WriteBVarChar(c.Name)
        Next
    End Sub

    Sub WriteValue(w As TdsWriter, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        If Not isNull AndAlso Kind = ColumnKind.DateTimeN Then
            Dim dt = If(TypeOf value Is DateOnly, CType(value, DateOnly).ToDateTime(TimeOnly.MinValue), CDate(value))
            If dt < MinSqlDate Then isNull = True Else value = dt
        End If
        Select Case Kind
            Case ColumnKind.Int4, ColumnKind.Int8, ColumnKind.Bit, ColumnKind.Real, ColumnKind.Float,
                 ColumnKind.DecimalN, ColumnKind.DateTimeN, ColumnKind.TimeN
                If isNull Then w.WriteByte(0) : Return
        End Select
        Select Case Kind
            Case ColumnKind.Int4
                w.WriteByte(4) : w.WriteInt32(Convert.ToInt32(value))
            Case ColumnKind.Int8
                w.WriteByte(8)
                If TypeOf value Is ULong Then w.WriteInt64(CLng(CULng(value) And &H7FFFFFFFFFFFFFFFUL)) Else w.WriteInt64(Convert.ToInt64(value))
            Case ColumnKind.Bit
                w.WriteByte(1) : w.WriteByte(If(Convert.ToInt64(value) <> 0, 1, 0))
            Case ColumnKind.Real
                w.WriteByte(4) : w.WriteBytes(BitConverter.GetBytes(Convert.ToSingle(value)))
            Case ColumnKind.Float
                w.WriteByte(8) : w.WriteBytes(BitConverter.GetBytes(Convert.ToDouble(value)))
            Case ColumnKind.DecimalN
                WriteDecimal(w, Convert.ToDecimal(value))
            Case ColumnKind.DateTimeN
                Dim dt = CDate(value)
                Dim days = CInt((dt.Date - BaseDate).TotalDays)
                Dim ticks300 = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / 10000000.0))
                If ticks300 >= 300L * 86400L Then ticks300 = 300L * 86400L - 1
                w.WriteByte(8) : w.WriteInt32(days) : w.WriteInt32(CInt(ticks300))
            Case ColumnKind.TimeN
                Dim t = If(TypeOf value Is TimeSpan, CType(value, TimeSpan), TimeSpan.Parse(value.ToString()))
                Dim units = Math.Max(0L, Math.Min(t.Ticks, TimeSpan.TicksPerDay - 1))
                w.WriteByte(5)
                For i = 0 To 4
                    w.WriteByte(CInt((units >> (8 * i)) And &HFFL))
                Next
            Case ColumnKind.NVarChar
                If isNull Then w.WriteUInt16(&HFFFF) : Return
                Dim b = Encoding.Unicode.GetBytes(ToText(value))
                Dim n = Math.Min(b.Length, 65534)
                w.WriteUInt16(n) : w.WriteBytes(b, 0, n)
            Case ColumnKind.VarBinary
                If isNull Then w.WriteUInt16(&HFFFF) : Return
                Dim b = CType(value, Byte())
                Dim n = Math.Min(b.Length, 8000)
                w.WriteUInt16(n) : w.WriteBytes(b, 0, n)
            Case ColumnKind.NText, ColumnKind.Image
                If isNull Then w.WriteByte(0) : Return
                Dim b = If(Kind = ColumnKind.NText, Encoding.Unicode.GetBytes(ToText(value)), CType(value, Byte()))
                ' Both the text pointer and the timestamp are sent as zeros, whereas SQL Server
                ' sends values that identify the stored data.
                w.WriteByte(16) : w.WriteBytes(New Byte(15) {})    ' text pointer
                w.WriteBytes(New Byte(7) {})                        ' timestamp
                w.WriteInt32(b.Length) : w.WriteBytes(b)
        End Select
    End Sub

    Private Shared Function ToText(value As Object) As String
        If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
        If TypeOf value Is IFormattable Then Return CType(value, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
        Return value.ToString()
    End Function

    Private Sub WriteDecimal(w As TdsWriter, d As Decimal)
        Dim bits = Decimal.GetBits(d)
        Dim mantissa = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
        Dim valueScale = (bits(3) >> 16) And &HFF
        Dim negative = bits(3) < 0
        If valueScale < Scale Then
            mantissa *= BigInteger.Pow(10, Scale - valueScale)
        ElseIf valueScale > Scale Then
            Dim divisor = BigInteger.Pow(10, valueScale - Scale)
            Dim remainder As BigInteger
            mantissa = BigInteger.DivRem(mantissa, divisor, remainder)
            If remainder * 2 >= divisor Then mantissa += 1
        End If
        Dim mag = mantissa.ToByteArray(isUnsigned:=True, isBigEndian:=False)
        w.WriteByte(17)
        w.WriteByte(If(negative AndAlso Not mantissa.IsZero, 0, 1))
        Dim full(15) As Byte
        Buffer.BlockCopy(mag, 0, full, 0, Math.Min(16, mag.Length))
        w.WriteBytes(full)
    End Sub

End Class
