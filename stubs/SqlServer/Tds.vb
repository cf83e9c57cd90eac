' Stand-in for Microsoft SQL Server (not available here): the TDS 7.4 wire format (packets, tokens, typed values).
Imports System.IO
Imports System.Numerics
Imports System.Text

''' <summary>Result column or parameter type, as sent on the wire.</summary>
Friend Enum SqlKind
    TinyInt
    SmallInt
    Int
    BigInt
    Bit
    Real
    Float
    [Decimal]
    [Date]
    DateTime
    NVarChar
    VarBinary
    Guid
End Enum

Friend Class ColInfo
    Public Name As String = ""
    Public Kind As SqlKind = SqlKind.NVarChar
    Public Precision As Byte = 18
    Public Scale As Byte = 0
    Public IsMax As Boolean

    ''' <summary>The kind for a T-SQL type name such as "decimal(18,2)", "varchar(max)", "datetime"; Nothing if unknown.</summary>
    Shared Function FromTypeName(typeName As String) As ColInfo
        If String.IsNullOrWhiteSpace(typeName) Then Return Nothing
        Dim t = typeName.ToLowerInvariant().Replace(" ", "").Replace("[", "").Replace("]", "")
        Dim args As String() = {}
        Dim p = t.IndexOf("("c)
        If p >= 0 Then args = t.Substring(p + 1).TrimEnd(")"c).Split(","c) : t = t.Substring(0, p)
        Dim c As New ColInfo
        Select Case t
            Case "int", "integer" : c.Kind = SqlKind.Int
            Case "bigint" : c.Kind = SqlKind.BigInt
            Case "smallint" : c.Kind = SqlKind.SmallInt
            Case "tinyint" : c.Kind = SqlKind.TinyInt
            Case "bit" : c.Kind = SqlKind.Bit
            Case "float", "double" : c.Kind = SqlKind.Float
            Case "real" : c.Kind = SqlKind.Real
            Case "decimal", "numeric", "dec"
                c.Kind = SqlKind.Decimal
                If args.Length > 0 Then Byte.TryParse(args(0), c.Precision)
                If args.Length > 1 Then Byte.TryParse(args(1), c.Scale)
            Case "money" : c.Kind = SqlKind.Decimal : c.Precision = 19 : c.Scale = 4
            Case "smallmoney" : c.Kind = SqlKind.Decimal : c.Precision = 10 : c.Scale = 4
            Case "date" : c.Kind = SqlKind.Date
            ' smalldatetime, datetime2 and datetimeoffset all become the 8-byte datetime kind in
            ' this stub, so results lose datetime2's finer precision and datetimeoffset's offset,
            ' unlike SQL Server, which sends each with its own wire type.
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : c.Kind = SqlKind.DateTime
            ' In this stub, time is treated as nvarchar text, whereas SQL Server describes time
            ' values with their own TIMEN type and scale.
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname", "xml", "time"
                c.Kind = SqlKind.NVarChar
                Dim n As Integer
                c.IsMax = t = "text" OrElse t = "ntext" OrElse t = "xml" OrElse (args.Length > 0 AndAlso (args(0) = "max" OrElse (Integer.TryParse(args(0), n) AndAlso n > 4000)))
            Case "varbinary", "binary", "image", "timestamp", "rowversion" : c.Kind = SqlKind.VarBinary : c.IsMax = True
            Case "uniqueidentifier" : c.Kind = SqlKind.Guid
            Case Else : Return Nothing
        End Select
        Return c
    End Function

    Function Named(n As String) As ColInfo
        Dim c = DirectCast(MemberwiseClone(), ColInfo)
        c.Name = n
        Return c
    End Function
End Class

''' <summary>A parameter of an RPC request.</summary>
Friend Class RpcParam
    Public Name As String
    Public IsOutput As Boolean
    Public Type As ColInfo
    Public Value As Object
End Class

Friend Class RpcCall
    Public ProcName As String
    Public Params As New List(Of RpcParam)
End Class

''' <summary>Reads the body of a client message.</summary>
Friend Class TdsReader
    Private ReadOnly d As Byte()
    Public Pos As Integer

    Sub New(data As Byte())
        d = data
    End Sub

    ReadOnly Property Eof As Boolean
        Get
            Return Pos >= d.Length
        End Get
    End Property

    Function Peek() As Byte
        Return d(Pos)
    End Function
    Function U8() As Byte
        Pos += 1
        Return d(Pos - 1)
    End Function
    Function U16() As Integer
        Pos += 2
        Return d(Pos - 2) Or (CInt(d(Pos - 1)) << 8)
    End Function
    Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(d, Pos - 4)
    End Function
    Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(d, Pos - 8)
    End Function
    Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(d, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(d, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function
    Function BVarChar() As String
        Return Ucs2(U8())
    End Function

    ''' <summary>ALL_HEADERS (TDS 7.2+) precede SQL batch, RPC and transaction requests.</summary>
    Sub SkipAllHeaders()
        If d.Length >= 4 Then
            Dim total = BitConverter.ToInt32(d, Pos)
            If total >= 4 AndAlso total <= d.Length - Pos Then Pos += total
        End If
    End Sub

    Function Plp() As Byte()
        Dim total = I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(d, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function
End Class

''' <summary>Parses the TYPE_INFO and value of an RPC parameter into an SQLite value and the type to echo back.</summary>
Friend Module TdsParams
    Private ReadOnly Base1900 As New DateTime(1900, 1, 1)
    ''' <summary>Code page of the server collation (Latin1_General_CI_AS) for varchar parameters.</summary>
    Private ReadOnly Ansi As Encoding = CodePagesEncodingProvider.Instance.GetEncoding(1252)

    Function ParseRpc(data As Byte()) As List(Of RpcCall)
        Dim r As New TdsReader(data)
        r.SkipAllHeaders()
        Dim calls As New List(Of RpcCall)
        While Not r.Eof
            Dim c As New RpcCall
            Dim n = r.U16()
            If n = &HFFFF Then
                Dim id = r.U16()
                ' Only procedure ID 10 gets a real name in this stub; SQL Server also maps the
                ' other well-known IDs, such as sp_prepare (11) and sp_execute (12), which here
                ' fall through to a made-up name.
                c.ProcName = If(id = 10, "sp_executesql", "sp_procid" & id)
            Else
                c.ProcName = r.Ucs2(n)
            End If
            ' The option flags are read and dropped in this stub, so a flag such as "no metadata"
            ' has no effect, whereas SQL Server honours them.
            r.U16() ' option flags
            While Not r.Eof AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &H80
                Dim p As New RpcParam With {.Name = r.BVarChar()}
                p.IsOutput = (r.U8() And 1) <> 0
                ReadTyped(r, p)
                c.Params.Add(p)
            End While
            If Not r.Eof Then r.U8()
            calls.Add(c)
        End While
        Return calls
    End Function

    Private Sub ReadTyped(r As TdsReader, p As RpcParam)
        Dim tok = r.U8()
        Dim t As New ColInfo
        Dim v As Object = DBNull.Value
        Select Case tok
            Case &H1F ' NULL
                t.Kind = SqlKind.Int
            Case &H30 : t.Kind = SqlKind.TinyInt : v = CLng(r.U8())
            Case &H34 : t.Kind = SqlKind.SmallInt : v = CLng(CShort(r.U16() << 16 >> 16))
            Case &H38 : t.Kind = SqlKind.Int : v = CLng(r.I32())
            Case &H7F : t.Kind = SqlKind.BigInt : v = r.I64()
            Case &H32 : t.Kind = SqlKind.Bit : v = CLng(If(r.U8() <> 0, 1, 0))
            Case &H3B : t.Kind = SqlKind.Real : v = CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
            Case &H3E : t.Kind = SqlKind.Float : v = BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H3C, &H7A : t.Kind = SqlKind.Decimal : t.Precision = 19 : t.Scale = 4 : v = Money(r, If(tok = &H3C, 8, 4))
            Case &H3D, &H3A : t.Kind = SqlKind.DateTime : v = Conv.Canon(OldDateTime(r, If(tok = &H3D, 8, 4)))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Dim maxLen = r.U8()
                Dim len = r.U8()
                Select Case tok
                    Case &H26 : t.Kind = If(maxLen = 1, SqlKind.TinyInt, If(maxLen = 2, SqlKind.SmallInt, If(maxLen = 4, SqlKind.Int, SqlKind.BigInt)))
                    Case &H68 : t.Kind = SqlKind.Bit
                    Case &H6D : t.Kind = If(maxLen = 4, SqlKind.Real, SqlKind.Float)
                    Case &H6E : t.Kind = SqlKind.Decimal : t.Precision = 19 : t.Scale = 4
                    Case &H6F : t.Kind = SqlKind.DateTime
                    Case &H24 : t.Kind = SqlKind.Guid
                End Select
                If len > 0 Then
                    Select Case tok
                        Case &H26
                            Dim b = r.Bytes(len)
                            v = If(len = 1, CLng(b(0)), If(len = 2, CLng(BitConverter.ToInt16(b, 0)), If(len = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                        Case &H68 : v = CLng(If(r.U8() <> 0, 1, 0))
                        Case &H6D : v = If(len = 4, CDbl(BitConverter.ToSingle(r.Bytes(4), 0)), BitConverter.ToDouble(r.Bytes(8), 0))
                        Case &H6E : v = Money(r, len)
                        Case &H6F : v = Conv.Canon(OldDateTime(r, len))
                        Case &H24 : v = New Guid(r.Bytes(16)).ToString().ToUpperInvariant()
                    End Select
                End If
            Case &H6A, &H6C ' DECIMALN / NUMERICN
                r.U8()
                t.Kind = SqlKind.Decimal : t.Precision = r.U8() : t.Scale = r.U8()
                Dim len = r.U8()
                If len > 0 Then
                    Dim positive = r.U8() = 1
                    Dim mag = New BigInteger(r.Bytes(len - 1).Concat({CByte(0)}).ToArray())
                    ' Decimal parameters become Double in this stub, so digits beyond Double's
                    ' precision are lost, as they are for money; SQL Server keeps the exact value.
                    Dim dv = CDbl(mag) / Math.Pow(10, t.Scale)
                    v = If(positive, dv, -dv)
                End If
            Case &H28 ' DATEN
                t.Kind = SqlKind.Date
                Dim len = r.U8()
                If len > 0 Then v = Conv.Canon(DateTime.MinValue.AddDays(Days3(r.Bytes(3))))
            Case &H29, &H2A, &H2B ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = r.U8()
                t.Kind = If(tok = &H29, SqlKind.NVarChar, SqlKind.DateTime)
                Dim len = r.U8()
                If len > 0 Then
                    Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim tb = r.Bytes(tl).Concat(New Byte(7 - tl) {}).ToArray()
                    Dim ticks = BitConverter.ToInt64(tb, 0) * CLng(Math.Pow(10, 7 - scale))
                    If tok = &H29 Then
                        v = New TimeSpan(ticks).ToString("hh\:mm\:ss\.fffffff")
                    Else
                        Dim dt = DateTime.MinValue.AddDays(Days3(r.Bytes(3))).AddTicks(ticks)
                        If tok = &H2B Then dt = dt.AddMinutes(CShort(r.U16() << 16 >> 16))
                        v = Conv.Canon(dt)
                    End If
                End If
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' var/char, nvar/nchar, varbinary/binary
                Dim maxLen = r.U16()
                Dim isText = tok <> &HA5 AndAlso tok <> &HAD
                If isText Then r.Bytes(5) ' collation
                t.Kind = If(isText, SqlKind.NVarChar, SqlKind.VarBinary)
                t.IsMax = maxLen = &HFFFF OrElse Not isText
                Dim raw As Byte()
                If maxLen = &HFFFF Then
                    raw = r.Plp()
                Else
                    Dim len = r.U16()
                    raw = If(len = &HFFFF, Nothing, r.Bytes(len))
                End If
                ' This stub always decodes varchar and char text as code page 1252 and ignores the
                ' collation bytes the client sent, whereas SQL Server uses the code page of that
                ' collation.
                If raw IsNot Nothing Then v = If(Not isText, CObj(raw), If(tok = &HE7 OrElse tok = &HEF, Encoding.Unicode.GetString(raw), Ansi.GetString(raw)))
            Case &H23, &H63, &H22 ' text, ntext, image
                r.I32()
                If tok <> &H22 Then r.Bytes(5)
                t.Kind = If(tok = &H22, SqlKind.VarBinary, SqlKind.NVarChar) : t.IsMax = True
                Dim len = r.I32()
                If len <> -1 Then
                    Dim raw = r.Bytes(len)
                    v = If(tok = &H22, CObj(raw), If(tok = &H63, Encoding.Unicode.GetString(raw), Ansi.GetString(raw)))
                End If
            Case Else
                Throw New SqlError($"The SQL Server stand-in does not support parameter type 0x{tok:X2} (parameter {p.Name}).", 8016)
        End Select
        p.Type = t
        p.Value = v
    End Sub

    Private Function Days3(b As Byte()) As Integer
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function Money(r As TdsReader, len As Integer) As Object
        If len = 4 Then Return r.I32() / 10000.0
        Dim hi = CLng(r.I32())
        Dim lo = CLng(CUInt(r.I32() And &HFFFFFFFFL))
        Return CDbl(CDec((hi << 32) Or lo) / 10000D)
    End Function

    Private Function OldDateTime(r As TdsReader, len As Integer) As DateTime
        If len = 4 Then
            Dim days = r.U16()
            Return Base1900.AddDays(days).AddMinutes(r.U16())
        End If
        Dim d = r.I32()
        Dim t = CUInt(r.I32() And &HFFFFFFFFL)
        Return Base1900.AddDays(d).AddMilliseconds(Math.Round(t * 10 / 3.0))
    End Function
End Module

''' <summary>Builds a server response and sends it as TDS packets.</summary>
Friend Class TdsWriter
    Private ReadOnly ms As New MemoryStream
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' Latin1_General_CI_AS
    Private Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Sub B(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Sub I64(v As Long)
        ms.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Sub Raw(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub
    Sub BVarChar(s As String)
        B(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVarChar(s As String)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub Append(other As TdsWriter)
        other.ms.WriteTo(ms)
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length)) : B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Sub EnvCollation()
        B(&HE3) : U16(8) : B(7) : B(5) : Raw(Collation) : B(0)
    End Sub

    ''' <summary>ENVCHANGE 8 (begin), 9 (commit), 10 (rollback) with the transaction descriptor.</summary>
    Sub EnvTran(type As Integer, id As Long)
        B(&HE3) : U16(11) : B(type)
        If type = 8 Then
            B(8) : I64(id) : B(0)
        Else
            B(0) : B(8) : I64(id)
        End If
    End Sub

    Sub EnvResetAck()
        B(&HE3) : U16(3) : B(18) : B(0) : B(0)
    End Sub

    Sub LoginAck(prog As String)
        ' The TDS version and server version answered are fixed in this stub; SQL Server answers
        ' with the TDS version it agreed with the client and its own build.
        B(&HAD) : U16(1 + 4 + 1 + 2 * prog.Length + 4)
        B(1) : B(&H74) : B(0) : B(0) : B(4)
        BVarChar(prog)
        B(11) : B(0) : B(&H8) : B(&H34) ' 11.0.2100
    End Sub

    Sub Message(number As Integer, cls As Integer, text As String, Optional isInfo As Boolean = False)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Const server = "127.0.0.1"
        B(If(isInfo, &HAB, &HAA))
        U16(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 2 * server.Length + 1 + 4)
        ' The server name, the empty procedure name and line number 1 are fixed in this stub; SQL
        ' Server reports its own name and the procedure and line where the message arose.
        I32(number) : B(1) : B(cls) : UsVarChar(text) : BVarChar(server) : BVarChar("") : I32(1)
    End Sub

    ''' <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).</summary>
    Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Sub ReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub

    Sub ReturnValue(ordinal As Integer, name As String, c As ColInfo, v As Object)
        B(&HAC) : U16(ordinal) : BVarChar(name) : B(1) : I32(0) : U16(1)
        TypeInfo(c)
        Value(c, v)
    End Sub

    Sub ColMetadata(cols As IList(Of ColInfo))
        B(&H81) : U16(cols.Count)
        For Each c In cols
            ' This stub describes every column as nullable with user type 0; SQL Server reports
            ' each column's actual nullability.
            I32(0) : U16(&H9) ' nullable, updatable
            TypeInfo(c)
            BVarChar(c.Name)
        Next
    End Sub

    Sub Row(cols As IList(Of ColInfo), vals As Object())
        B(&HD1)
        For i = 0 To cols.Count - 1
            Value(cols(i), vals(i))
        Next
    End Sub

    Private Sub TypeInfo(c As ColInfo)
        Select Case c.Kind
            Case SqlKind.TinyInt : B(&H26) : B(1)
            Case SqlKind.SmallInt : B(&H26) : B(2)
            Case SqlKind.Int : B(&H26) : B(4)
            Case SqlKind.BigInt : B(&H26) : B(8)
            Case SqlKind.Bit : B(&H68) : B(1)
            Case SqlKind.Real : B(&H6D) : B(4)
            Case SqlKind.Float : B(&H6D) : B(8)
            Case SqlKind.Decimal : B(&H6A) : B(17) : B(38) : B(c.Scale) ' widest precision: SQLite keeps any number of digits
            Case SqlKind.Date : B(&H28)
            Case SqlKind.DateTime : B(&H6F) : B(8)
            Case SqlKind.NVarChar : B(&HE7) : U16(If(c.IsMax, &HFFFF, 8000)) : Raw(Collation)
            Case SqlKind.VarBinary : B(&HA5) : U16(&HFFFF)
            Case SqlKind.Guid : B(&H24) : B(16)
        End Select
    End Sub

    ''' <summary>Writes an SQLite value (Long, Double, String, Byte() or DBNull) as a value of the column's kind.</summary>
    Private Sub Value(c As ColInfo, v As Object)
        v = Conv.ToKind(c, v)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt
                Dim n = If(c.Kind = SqlKind.TinyInt, 1, If(c.Kind = SqlKind.SmallInt, 2, If(c.Kind = SqlKind.Int, 4, 8)))
                If isNull Then B(0) : Return
                B(n) : Raw(BitConverter.GetBytes(CLng(v)).Take(n).ToArray())
            Case SqlKind.Bit
                If isNull Then B(0) Else B(1) : B(If(CLng(v) <> 0, 1, 0))
            Case SqlKind.Real
                If isNull Then B(0) Else B(4) : Raw(BitConverter.GetBytes(CSng(CDbl(v))))
            Case SqlKind.Float
                If isNull Then B(0) Else B(8) : Raw(BitConverter.GetBytes(CDbl(v)))
            Case SqlKind.Decimal
                If isNull Then B(0) : Return
                Dim d = Math.Round(CDec(v), Math.Min(CInt(c.Scale), 28), MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mant = (New BigInteger(CLng(bits(2)) And &HFFFFFFFFL) << 64) Or (New BigInteger(CLng(bits(1)) And &HFFFFFFFFL) << 32) Or New BigInteger(CLng(bits(0)) And &HFFFFFFFFL)
                Dim mag = mant * BigInteger.Pow(10, Math.Max(0, c.Scale - ((bits(3) >> 16) And &HFF)))
                Dim bytes = mag.ToByteArray()
                If bytes.Length > 17 OrElse (bytes.Length = 17 AndAlso bytes(16) <> 0) Then B(0) : Return
                B(17) : B(If(d < 0, 0, 1))
                Raw(bytes.Concat(New Byte(15) {}).Take(16).ToArray())
            Case SqlKind.Date
                If isNull Then B(0) : Return
                Dim days = CInt((CDate(v).Date - DateTime.MinValue).TotalDays)
                B(3) : B(days) : B(days >> 8) : B(days >> 16)
            Case SqlKind.DateTime
                If isNull Then B(0) : Return
                Dim dt = CDate(v)
                Dim ticks = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                Dim days = CInt((dt.Date - Base1900).TotalDays)
                If ticks >= 25920000 Then ticks = 0 : days += 1
                B(8) : I32(days) : I32(CInt(CUInt(ticks)))
            Case SqlKind.NVarChar, SqlKind.VarBinary
                Dim data = If(isNull, Nothing, If(c.Kind = SqlKind.VarBinary, DirectCast(v, Byte()), Encoding.Unicode.GetBytes(CStr(v))))
                If c.IsMax Then
                    If data Is Nothing Then I64(-1) : Return
                    I64(data.Length)
                    If data.Length > 0 Then I32(data.Length) : Raw(data)
                    I32(0)
                Else
                    If data Is Nothing Then U16(&HFFFF) Else U16(data.Length) : Raw(data)
                End If
            Case SqlKind.Guid
                If isNull Then B(0) Else B(16) : Raw(DirectCast(v, Guid).ToByteArray())
        End Select
    End Sub

    ''' <summary>Sends the buffer as type-4 packets no larger than packetSize.</summary>
    Sub Send(s As Stream, packetSize As Integer)
        Dim data = ms.ToArray()
        Dim max = packetSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' The SPID bytes of each header are always 0 in this stub; SQL Server puts the
            ' session's SPID there.
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, id, 0}
            s.Write(h, 0, 8)
            s.Write(data, pos, n)
            pos += n
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
        s.Flush()
        ms.SetLength(0)
    End Sub

    ''' <summary>Reads one client message (all packets up to end-of-message); Nothing when the client has gone.</summary>
    Shared Function ReadMessage(s As Stream, ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim h(7) As Byte
        Do
            If Not ReadFull(s, h, 8) Then Return Nothing
            type = h(0)
            If body.Length = 0 Then status = h(1)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim buf(len - 9) As Byte
            If Not ReadFull(s, buf, len - 8) Then Return Nothing
            body.Write(buf, 0, buf.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Shared Function ReadFull(s As Stream, buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = s.Read(buf, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function
End Class
