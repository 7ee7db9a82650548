' Stand-in for SQL Server written for the TalsaVik project (not part of the program itself).
' Tds.vb: the parts of the MS-TDS protocol that System.Data.SqlClient (Mono's managed copy) uses
' with the program: packets, the tokens a server sends, and the typed values of RPC parameters
' and result columns. Only what the program needs is adapted; anything else is answered with an
' error rather than guessed.

Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports NpgsqlTypes

Public Module TdsConst
    ' Packet types
    Public Const PktSqlBatch As Byte = 1
    Public Const PktRpc As Byte = 3
    Public Const PktReply As Byte = 4
    Public Const PktAttention As Byte = 6
    Public Const PktTransMgr As Byte = 14
    Public Const PktLogin7 As Byte = 16
    Public Const PktPrelogin As Byte = 18

    ' DONE status bits and the CurCmd values SqlClient looks at (SELECT counts are not rows affected)
    Public Const DoneFinal As UShort = 0
    Public Const DoneMore As UShort = 1
    Public Const DoneError As UShort = 2
    Public Const DoneInXact As UShort = 4
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttn As UShort = &H20
    Public Const CmdSelect As UShort = &HC1
    Public Const CmdInsert As UShort = &HC3
    Public Const CmdDelete As UShort = &HC4
    Public Const CmdUpdate As UShort = &HC5
    Public Const CmdOther As UShort = &HE0

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x409, ignore case/kana/width, sort id 52
    Public ReadOnly DefaultCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public ReadOnly SqlEpoch As New DateTime(1900, 1, 1)
End Module

''' <summary>Reads whole TDS messages (one or more packets up to EOM) and writes replies.</summary>
Public Class PacketIO
    Private ReadOnly _s As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(s As Stream)
        _s = s
    End Sub

    Private Function ReadExact(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _s.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Returns Nothing when the client has gone. status is the first packet's status byte.</summary>
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadExact(header, 8) Then Return Nothing
            Dim len = (CInt(header(2)) << 8) Or header(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadExact(body, len - 8) Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            ms.Write(body, 0, len - 8)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Send(type As Byte, data As Byte())
        Dim max = PacketSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5 (the SPID) are always 0 in this stub, unlike SQL Server, which puts
            ' the session's SPID in the header of every packet it sends.
            pkt(4) = 0 : pkt(5) = 0 : pkt(6) = id : pkt(7) = 0
            Buffer.BlockCopy(data, pos, pkt, 8, n)
            _s.Write(pkt, 0, pkt.Length)
            pos += n
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
        _s.Flush()
    End Sub
End Class

''' <summary>Little-endian reader over one message payload.</summary>
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data : Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function U8() As Byte
        Pos += 1 : Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4 : Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(Data, Pos, b, 0, n)
        Pos += n : Return b
    End Function
    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2 : Return s
    End Function
    Public Function BVarChar() As String
        Return Ucs2(U8())
    End Function
    Public Function UsVarChar() As String
        Return Ucs2(U16())
    End Function

    ''' <summary>Skips ALL_HEADERS (TDS 7.2+) and returns the transaction descriptor it carried.</summary>
    Public Function SkipAllHeaders() As Long
        Dim start = Pos
        Dim total = I32()
        Dim descriptor As Long = 0
        While Pos < start + total
            Dim hstart = Pos
            Dim hlen = I32()
            Dim htype = U16()
            If htype = 2 Then descriptor = I64()
            Pos = hstart + hlen
        End While
        Pos = start + total
        Return descriptor
    End Function

    ''' <summary>Reads a PLP value (varchar(max) and the like); Nothing for NULL.</summary>
    Public Function Plp() As Byte()
        Dim total = CULng(U32()) Or (CULng(U32()) << 32)
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(Data, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>Reads a value with a USHORTLEN length, or a PLP one when the declared maximum
    ''' is 0xFFFF (the max types); Nothing for NULL.</summary>
    Private Function VarBytes(maxLen As Integer) As Byte()
        If maxLen = &HFFFF Then Return Plp()
        Dim len = U16()
        Return If(len = &HFFFF, Nothing, Bytes(len))
    End Function

    ''' <summary>Reads TYPE_INFO and then the value of one RPC parameter.
    ''' Returns the value (DBNull.Value for NULL) and the PostgreSQL type to bind it with.</summary>
    Public Function TypedValue(ByRef pgType As NpgsqlDbType) As Object
        Dim t = U8()
        Select Case t
            Case &H26, &H30, &H34, &H38, &H7F ' INTN, INT1, INT2, INT4, INT8
                Dim len = FixedOrVarLen(t = &H26, If(t = &H30, 1, If(t = &H34, 2, If(t = &H38, 4, 8))))
                If len = 0 Then pgType = NpgsqlDbType.Integer : Return DBNull.Value
                Select Case len
                    Case 1 : pgType = NpgsqlDbType.Smallint : Return CShort(U8())
                    Case 2 : pgType = NpgsqlDbType.Smallint : Pos += 2 : Return BitConverter.ToInt16(Data, Pos - 2)
                    Case 4 : pgType = NpgsqlDbType.Integer : Return I32()
                    Case Else : pgType = NpgsqlDbType.Bigint : Return I64()
                End Select
            Case &H68, &H32 ' BITN, BIT: bit columns are smallint in PostgreSQL
                pgType = NpgsqlDbType.Smallint
                If FixedOrVarLen(t = &H68, 1) = 0 Then Return DBNull.Value
                Return CShort(If(U8() <> 0, 1, 0))
            Case &H6A, &H6C, &H37, &H3F ' DECIMALN, NUMERICN (and the legacy forms)
                U8() : U8() : Dim scale = U8()
                pgType = NpgsqlDbType.Numeric
                Dim len = U8()
                If len = 0 Then Return DBNull.Value
                Dim positive = U8() = 1
                Dim mag As New BigInteger(Bytes(len - 1).Concat({CByte(0)}).ToArray())
                ' CDec throws OverflowException once the unscaled magnitude passes Decimal's range
                ' (about 7.9e28), or when the scale is above 28. Decimal parameters with more
                ' digits therefore fail here, unlike SQL Server, which takes a precision of up to
                ' 38.
                Dim d = CDec(mag) / CDec(BigInteger.Pow(10, scale))
                Return If(positive, d, -d)
            Case &H6E, &H3C, &H7A ' MONEYN, MONEY, SMALLMONEY
                Dim len = FixedOrVarLen(t = &H6E, If(t = &H3C, 8, 4))
                pgType = NpgsqlDbType.Numeric
                If len = 0 Then Return DBNull.Value
                If len = 4 Then Return CDec(I32()) / 10000D
                Dim hi = CLng(I32()) : Dim lo = CLng(U32())
                Return CDec((hi << 32) Or lo) / 10000D
            Case &H6D, &H3E, &H3B ' FLTN, FLT8, FLT4
                Dim len = FixedOrVarLen(t = &H6D, If(t = &H3E, 8, 4))
                If len = 0 Then pgType = NpgsqlDbType.Double : Return DBNull.Value
                If len = 4 Then pgType = NpgsqlDbType.Real : Pos += 4 : Return BitConverter.ToSingle(Data, Pos - 4)
                pgType = NpgsqlDbType.Double : Pos += 8 : Return BitConverter.ToDouble(Data, Pos - 8)
            Case &H6F, &H3D, &H3A ' DATETIMN, DATETIME, SMALLDATETIME
                Dim len = FixedOrVarLen(t = &H6F, If(t = &H3D, 8, 4))
                pgType = NpgsqlDbType.Timestamp
                If len = 0 Then Return DBNull.Value
                If len = 4 Then
                    Dim days = U16() : Dim mins = U16()
                    Return SqlEpoch.AddDays(days).AddMinutes(mins)
                End If
                Dim d = I32() : Dim ticks = CLng(U32())
                ' 1/300 s ticks, rounded to the microsecond PostgreSQL keeps
                Return SqlEpoch.AddDays(d).AddTicks(CLng(Math.Round(ticks * 10000000.0 / 300.0 / 10.0)) * 10)
            Case &H28 ' DATEN
                pgType = NpgsqlDbType.Date
                If U8() = 0 Then Return DBNull.Value
                Return DateTime.MinValue.AddDays(ReadDays())
            Case &H29 ' TIMEN
                Dim scale = U8() : pgType = NpgsqlDbType.Time
                Dim len = U8()
                If len = 0 Then Return DBNull.Value
                Return New TimeSpan(ReadTime(len, scale))
            Case &H2A ' DATETIME2N
                Dim scale = U8() : pgType = NpgsqlDbType.Timestamp
                Dim len = U8()
                If len = 0 Then Return DBNull.Value
                Dim time = ReadTime(len - 3, scale)
                Return DateTime.MinValue.AddDays(ReadDays()).AddTicks(time)
            Case &H2B ' DATETIMEOFFSETN: sent as its UTC time
                Dim scale = U8() : pgType = NpgsqlDbType.Timestamp
                Dim len = U8()
                If len = 0 Then Return DBNull.Value
                Dim time = ReadTime(len - 5, scale)
                Dim d = DateTime.MinValue.AddDays(ReadDays()).AddTicks(time)
                ' The offset is read and dropped, so only the UTC time is bound, as a plain
                ' timestamp. SQL Server keeps the offset with a datetimeoffset value.
                U16()
                Return d
            Case &H24 ' GUIDTYPE
                U8() : pgType = NpgsqlDbType.Uuid
                Dim len = U8()
                If len = 0 Then Return DBNull.Value
                Return New Guid(Bytes(16))
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, BIGVARCHAR, BIGCHAR
                Dim maxLen = U16()
                Dim coll = Bytes(5)
                pgType = NpgsqlDbType.Text
                Dim raw = VarBytes(maxLen)
                If raw Is Nothing Then Return DBNull.Value
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(raw)
                Return CollationEncoding(coll).GetString(raw)
            Case &H63, &H23 ' NTEXT, TEXT: length, collation, table name parts, then a LONGLEN value
                I32() : Dim coll = Bytes(5)
                pgType = NpgsqlDbType.Text
                Dim len = I32()
                If len = -1 Then Return DBNull.Value
                Dim raw = Bytes(len)
                Return If(t = &H63, Encoding.Unicode.GetString(raw), CollationEncoding(coll).GetString(raw))
            Case &HA5, &HAD ' BIGVARBINARY, BIGBINARY
                Dim maxLen = U16()
                pgType = NpgsqlDbType.Bytea
                Dim raw = VarBytes(maxLen)
                Return If(raw Is Nothing, CType(DBNull.Value, Object), raw)
            Case &H22 ' IMAGE
                I32() : pgType = NpgsqlDbType.Bytea
                Dim len = I32()
                If len = -1 Then Return DBNull.Value
                Return Bytes(len)
            Case Else
                ' Any other TYPE_INFO code throws here, such as xml, sql_variant, UDT or
                ' table-valued parameters, unlike SQL Server, which accepts those parameter types.
                Throw New NotSupportedException($"parameter type 0x{t:X2} is not supported by the stand-in")
        End Select
    End Function

    ''' <summary>Nullable types carry a max length in TYPE_INFO and a length before the value.</summary>
    Private Function FixedOrVarLen(nullable As Boolean, fixedLen As Integer) As Integer
        If Not nullable Then Return fixedLen
        U8()
        Return U8()
    End Function

    Private Function ReadDays() As Integer
        Dim b = Bytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function ReadTime(len As Integer, scale As Integer) As Long
        Dim v As Long = 0
        For i = 0 To len - 1
            v = v Or (CLng(U8()) << (8 * i))
        Next
        For i = scale To 6
            v *= 10
        Next
        Return v
    End Function

    Public Shared Function CollationEncoding(coll As Byte()) As Encoding
        Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or ((CInt(coll(2)) And &HF) << 16)
        Select Case lcid
            Case &H415, &H405, &H40E, &H418, &H41A, &H41B, &H424 : Return Encoding.GetEncoding(1250)
            Case &H419, &H422, &H423 : Return Encoding.GetEncoding(1251)
            ' Only the LCID picks the code page here, and the sort id byte is ignored. Any LCID
            ' not listed, including those whose collations use code pages such as 932 or 936,
            ' falls back to 1252. SQL Server takes the code page from the full collation.
            Case Else : Return Encoding.GetEncoding(1252)
        End Select
    End Function
End Class

''' <summary>Builds the token stream of one reply; PacketIO.Send splits it into packets.</summary>
Public Class TdsWriter
    Private ReadOnly _ms As New MemoryStream()

    Public Function ToArray() As Byte()
        Return _ms.ToArray()
    End Function
    Public ReadOnly Property Length As Long
        Get
            Return _ms.Length
        End Get
    End Property
    Public Sub U8(v As Integer)
        _ms.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub I32(v As Integer)
        _ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        _ms.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Raw(b As Byte())
        _ms.Write(b, 0, b.Length)
    End Sub
    Public Sub Ucs2(s As String)
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub BVarChar(s As String)
        U8(s.Length) : Ucs2(s)
    End Sub
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Ucs2(s)
    End Sub

    ''' <summary>A token with a 2-byte length prefix, whose body is written by fill.</summary>
    Private Sub LengthPrefixed(token As Integer, fill As Action(Of TdsWriter))
        Dim body As New TdsWriter()
        fill(body)
        Dim b = body.ToArray()
        U8(token) : U16(b.Length) : Raw(b)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        LengthPrefixed(&HE3, Sub(w)
                                 w.U8(type) : w.BVarChar(newValue) : w.BVarChar(oldValue)
                             End Sub)
    End Sub
    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        LengthPrefixed(&HE3, Sub(w)
                                 w.U8(type)
                                 w.U8(newValue.Length) : w.Raw(newValue)
                                 w.U8(oldValue.Length) : w.Raw(oldValue)
                             End Sub)
    End Sub

    Public Sub LoginAck(tdsVersion As UInteger, progName As String, major As Integer, minor As Integer, build As Integer)
        LengthPrefixed(&HAD, Sub(w)
                                 w.U8(1) ' SQL_TSQL
                                 w.U8(CInt(tdsVersion >> 24)) : w.U8(CInt((tdsVersion >> 16) And &HFF))
                                 w.U8(CInt((tdsVersion >> 8) And &HFF)) : w.U8(CInt(tdsVersion And &HFF))
                                 w.BVarChar(progName)
                                 w.U8(major) : w.U8(minor) : w.U8(build >> 8) : w.U8(build And &HFF)
                             End Sub)
    End Sub

    ''' <summary>ERROR (0xAA) or INFO (0xAB) token.</summary>
    Public Sub Message(isError As Boolean, number As Integer, state As Integer, severity As Integer,
                       text As String, server As String, Optional line As Integer = 1)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        LengthPrefixed(If(isError, &HAA, &HAB), Sub(w)
                                                    w.I32(number) : w.U8(state) : w.U8(severity)
                                                    w.UsVarChar(text) : w.BVarChar(server) : w.BVarChar("")
                                                    w.I32(line)
                                                End Sub)
    End Sub

    ''' <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).</summary>
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        U8(&H79) : I32(v)
    End Sub

    ''' <summary>A value as PLP: total length, one chunk, terminator.</summary>
    Public Sub Plp(b As Byte())
        I64(b.LongLength)
        If b.Length > 0 Then I32(b.Length) : Raw(b)
        I32(0)
    End Sub
End Class

''' <summary>Kinds of result column the stand-in sends.</summary>
Public Enum ColKind
    Int
    BigInt
    Bit
    [Decimal]
    Float
    Real
    NVarChar
    DateTime
    [Date]
    Time
    VarBinary
    Guid
End Enum

''' <summary>One result column: how its TYPE_INFO and its values are written.</summary>
Public Class ResultColumn
    Public Name As String
    Public Kind As ColKind
    Public MaxChars As Integer = -1 ' NVARCHAR/VARBINARY length, -1 = max (PLP)
    Public Precision As Integer = 18
    Public Scale As Integer = 0

    Public Sub WriteMeta(w As TdsWriter)
        w.I32(0) ' UserType
        w.U16(&H9) ' nullable, updatable unknown
        Select Case Kind
            Case ColKind.Int : w.U8(&H26) : w.U8(4)
            Case ColKind.BigInt : w.U8(&H26) : w.U8(8)
            Case ColKind.Bit : w.U8(&H68) : w.U8(1)
            Case ColKind.Decimal : w.U8(&H6A) : w.U8(DecimalBytes() + 1) : w.U8(Precision) : w.U8(Scale)
            Case ColKind.Float : w.U8(&H6D) : w.U8(8)
            Case ColKind.Real : w.U8(&H6D) : w.U8(4)
            Case ColKind.DateTime : w.U8(&H6F) : w.U8(8)
            Case ColKind.Date : w.U8(&H28)
            Case ColKind.Time : w.U8(&H29) : w.U8(7)
            Case ColKind.Guid : w.U8(&H24) : w.U8(16)
            Case ColKind.NVarChar
                w.U8(&HE7) : w.U16(If(MaxChars < 0, &HFFFF, MaxChars * 2)) : w.Raw(DefaultCollation)
            Case ColKind.VarBinary
                w.U8(&HA5) : w.U16(If(MaxChars < 0, &HFFFF, MaxChars))
        End Select
        w.BVarChar(Name)
    End Sub

    Private Function DecimalBytes() As Integer
        If Precision <= 9 Then Return 4
        If Precision <= 19 Then Return 8
        If Precision <= 28 Then Return 12
        Return 16
    End Function

    Public Sub WriteValue(w As TdsWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Kind
            Case ColKind.Int
                If isNull Then w.U8(0) Else w.U8(4) : w.I32(Convert.ToInt32(v))
            Case ColKind.BigInt
                If isNull Then w.U8(0) Else w.U8(8) : w.I64(Convert.ToInt64(v))
            Case ColKind.Bit
                If isNull Then w.U8(0) Else w.U8(1) : w.U8(If(Convert.ToBoolean(v), 1, 0))
            Case ColKind.Float
                If isNull Then w.U8(0) Else w.U8(8) : w.Raw(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case ColKind.Real
                If isNull Then w.U8(0) Else w.U8(4) : w.Raw(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case ColKind.Decimal
                If isNull Then w.U8(0) : Return
                Dim d = Math.Round(Convert.ToDecimal(v), Math.Min(Scale, 28), MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mant = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
                Dim mag = mant * BigInteger.Pow(10, Scale - ((bits(3) >> 16) And &HFF))
                Dim n = DecimalBytes()
                Dim b(n - 1) As Byte
                Dim mb = mag.ToByteArray()
                ' When the scaled value needs more bytes than the precision's size allows, only
                ' the low bytes are sent. SQL Server raises an arithmetic overflow error in that
                ' case.
                Buffer.BlockCopy(mb, 0, b, 0, Math.Min(n, mb.Length))
                w.U8(n + 1) : w.U8(If(d < 0, 0, 1)) : w.Raw(b)
            Case ColKind.DateTime
                If isNull Then w.U8(0) : Return
                Dim dt = ToDateTime(v)
                ' Earlier values are raised to the datetime type's minimum rather than refused as
                ' out of range. SQL Server could never hold or send such a datetime.
                If dt < New DateTime(1753, 1, 1) Then dt = New DateTime(1753, 1, 1)
                Dim days = CInt((dt.Date - SqlEpoch).TotalDays)
                Dim ticks = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / 10000000.0))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.U8(8) : w.I32(days) : w.I32(CInt(CUInt(ticks)))
            Case ColKind.Date
                If isNull Then w.U8(0) : Return
                Dim days = CInt((ToDateTime(v).Date - DateTime.MinValue).TotalDays)
                w.U8(3) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
            Case ColKind.Time
                If isNull Then w.U8(0) : Return
                Dim ts = If(TypeOf v Is TimeSpan, CType(v, TimeSpan), CType(v, TimeOnly).ToTimeSpan())
                w.U8(5)
                Dim t = ts.Ticks
                For i = 0 To 4
                    w.U8(CInt((t >> (8 * i)) And &HFF))
                Next
            Case ColKind.Guid
                If isNull Then w.U8(0) Else w.U8(16) : w.Raw(CType(v, Guid).ToByteArray())
            Case ColKind.NVarChar
                Dim b As Byte() = If(isNull, Nothing, Encoding.Unicode.GetBytes(ToText(v)))
                If MaxChars < 0 Then
                    If b Is Nothing Then w.I64(-1) Else w.Plp(b)
                Else
                    If b Is Nothing Then w.U16(&HFFFF) Else w.U16(b.Length) : w.Raw(b)
                End If
            Case ColKind.VarBinary
                Dim b As Byte() = If(isNull, Nothing, CType(v, Byte()))
                If MaxChars < 0 Then
                    If b Is Nothing Then w.I64(-1) Else w.Plp(b)
                Else
                    If b Is Nothing Then w.U16(&HFFFF) Else w.U16(b.Length) : w.Raw(b)
                End If
        End Select
    End Sub

    Public Shared Function ToDateTime(v As Object) As DateTime
        If TypeOf v Is DateOnly Then Return CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).LocalDateTime
        Dim d = CType(v, DateTime)
        Return If(d.Kind = DateTimeKind.Utc, d.ToLocalTime(), d)
    End Function

    Public Shared Function ToText(v As Object) As String
        If TypeOf v Is String Then Return CStr(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
