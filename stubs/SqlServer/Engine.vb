' Stand-in for Microsoft SQL Server (not available here): runs translated T-SQL on SQLite for one client session.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite

Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Sub New(message As String, Optional number As Integer = 50000)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class ReturnSignal
    Inherits Exception
    Public ReadOnly Value As Integer
    Sub New(v As Integer)
        Value = v
    End Sub
End Class

''' <summary>Value conversions with SQL Server's rules, and the collations of text and date columns.</summary>
Friend Module Conv
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>
    ''' Dates are read month-first whatever SET LANGUAGE or SET DATEFORMAT says, so '3/4/2020' is
    ''' March 4 in every session of this stub, while SQL Server reads it by the session's date
    ''' format and would take it as April 3 under dmy.
    ''' </summary>
    Private ReadOnly Formats As String() = {"M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt", "yyyyMMdd", "yyyy/M/d", "yyyy/M/d H:mm:ss", "d-MMM-yyyy", "d MMM yyyy", "MMM d yyyy", "MMM d yyyy h:mmtt", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFFK", "M-d-yyyy"}

    Function Canon(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Function TryDate(s As String, ByRef d As DateTime) As Boolean
        If s Is Nothing Then Return False
        s = s.Trim()
        If s.Length >= 10 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso Char.IsDigit(s(0)) Then
            Dim y, m, dd As Integer
            If Integer.TryParse(s.Substring(0, 4), y) AndAlso Integer.TryParse(s.Substring(5, 2), m) AndAlso Integer.TryParse(s.Substring(8, 2), dd) AndAlso
               y >= 1 AndAlso m >= 1 AndAlso m <= 12 AndAlso dd >= 1 AndAlso dd <= DateTime.DaysInMonth(y, m) Then
                d = New DateTime(y, m, dd)
                If s.Length = 10 Then Return True
                Dim ts As TimeSpan
                If (s(10) = " "c OrElse s(10) = "T"c) AndAlso TimeSpan.TryParse(s.Substring(11).TrimEnd("Z"c), Inv, ts) AndAlso ts.TotalDays < 1 Then
                    d = d.Add(ts) : Return True
                End If
            End If
        End If
        If s.Length < 6 OrElse Not (s.Contains("/"c) OrElse s.Contains("-"c) OrElse s.Any(AddressOf Char.IsLetter) OrElse (s.Length = 8 AndAlso s.All(AddressOf Char.IsDigit))) Then Return False
        Return DateTime.TryParseExact(s, Formats, Inv, DateTimeStyles.AllowWhiteSpaces, d) OrElse
               ((s.Contains("-"c) OrElse s.Any(AddressOf Char.IsLetter)) AndAlso DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d))
    End Function

    ''' <summary>
    ''' Compares by ordinal rule ignoring case, after trimming trailing spaces. SQL Server sorts and
    ''' matches text by its collation, so accented and other non-ASCII letters can order differently
    ''' in this stub. For example, 'é' sorts after 'z' here but next to 'e' in SQL Server.
    ''' </summary>
    Function CompareText(a As String, b As String) As Integer
        Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' A stored value that is not a date falls back to a text comparison here, where SQL Server
    ''' would raise a conversion error.
    ''' </summary>
    Function CompareDate(a As String, b As String) As Integer
        Dim x, y As DateTime
        If TryDate(a, x) AndAlso TryDate(b, y) Then Return x.Date.CompareTo(y.Date)
        Return CompareText(a, b)
    End Function

    Function CompareDateTime(a As String, b As String) As Integer
        Dim x, y As DateTime
        If TryDate(a, x) AndAlso TryDate(b, y) Then Return x.CompareTo(y)
        Return CompareText(a, b)
    End Function

    ''' <summary>A .NET value as SQLite stores it: Long, Double, String, Byte() or DBNull.</summary>
    Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is DateTime Then Return Canon(CDate(v))
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    Function ToDouble(v As Object) As Double
        If TypeOf v Is String Then
            Dim d As Double
            If Double.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Return d
            If CStr(v).Trim() = "" Then Return 0
            Throw New SqlError("Error converting data type varchar to float.", 8114)
        End If
        Return Convert.ToDouble(v, Inv)
    End Function

    Function ToLong(v As Object) As Long
        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim(), n As Long
            If Long.TryParse(s, NumberStyles.Integer, Inv, n) Then Return n
            If s = "" Then Return 0
            Throw New SqlError($"Conversion failed when converting the varchar value '{s}' to data type int.", 245)
        End If
        Return Convert.ToInt64(v, Inv)
    End Function

    Function Truthy(v As Object) As Boolean
        Return Not (v Is Nothing OrElse TypeOf v Is DBNull) AndAlso ToDouble(v) <> 0
    End Function

    Private Function NumText(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.###############", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>CONVERT/CAST: an SQLite value converted to a T-SQL type, still as an SQLite value.</summary>
    Function SqlConvert(typeName As String, v As Object, Optional style As Object = Nothing) As Object
        Dim c = ColInfo.FromTypeName(typeName)
        If c Is Nothing Then Throw New SqlError($"Type {typeName} is not a defined system type.", 243)
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim d As DateTime
        Select Case c.Kind
            Case SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt
                ' A string with a decimal point is truncated here, so CONVERT(int, '12.7') gives
                ' 12 in this stub, while SQL Server raises conversion error 245 for it.
                If TypeOf v Is String AndAlso CStr(v).Contains("."c) Then Return CLng(Math.Truncate(ToDouble(v)))
                Return ToLong(v)
            Case SqlKind.Bit
                If TypeOf v Is String AndAlso Boolean.TryParse(CStr(v).Trim(), Nothing) Then Return If(Boolean.Parse(CStr(v).Trim()), 1L, 0L)
                Return If(ToDouble(v) <> 0, 1L, 0L)
            Case SqlKind.Real, SqlKind.Float
                Return ToDouble(v)
            Case SqlKind.Decimal
                ' The result is a Double rounded to the scale, and the precision is never checked.
                ' A value too large for decimal(p,s) raises an arithmetic overflow in SQL Server
                ' but passes here, and the value is binary floating point rather than an exact
                ' decimal.
                Return Math.Round(ToDouble(v), c.Scale, MidpointRounding.AwayFromZero)
            Case SqlKind.Date, SqlKind.DateTime
                If TypeOf v Is String AndAlso TryDateStyle(CStr(v), style, d) Then Return Canon(If(c.Kind = SqlKind.Date, d.Date, d))
                ' Numbers count days from 1900-01-01 for both kinds here. SQL Server does this for
                ' datetime but refuses an explicit conversion from int to date.
                If TypeOf v Is Long OrElse TypeOf v Is Double Then Return Canon(New DateTime(1900, 1, 1).AddDays(CDbl(v)))
                Throw New SqlError("Conversion failed when converting date and/or time from character string.", 241)
            Case SqlKind.NVarChar
                Dim s As String
                If TypeOf v Is String Then
                    s = CStr(v)
                    ' Text shaped like an ISO date is reformatted by the style here, while SQL
                    ' Server ignores a style when converting character data to character data.
                    If style IsNot Nothing AndAlso Not TypeOf style Is DBNull AndAlso s.Length >= 10 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso TryDate(s, d) Then s = DateStyle(d, ToLong(style))
                ElseIf TypeOf v Is Byte() Then
                    s = Encoding.UTF8.GetString(DirectCast(v, Byte()))
                Else
                    s = NumText(v)
                End If
                Dim n As Integer
                Dim p = typeName.IndexOf("("c)
                ' Without a length in the type name the text is kept whole, while SQL Server's
                ' CAST and CONVERT to nvarchar with no length cut it to 30 characters.
                If p > 0 AndAlso Integer.TryParse(typeName.Substring(p + 1).TrimEnd(")"c, " "c), n) AndAlso n < s.Length Then s = s.Substring(0, n)
                Return s
            Case SqlKind.VarBinary
                If TypeOf v Is Byte() Then Return v
                If TypeOf v Is String Then Return Encoding.UTF8.GetBytes(CStr(v))
                ' A number becomes eight big-endian bytes whatever its type, so an int gives 8
                ' bytes here but 4 in SQL Server.
                Return BitConverter.GetBytes(ToLong(v)).Reverse().ToArray()
            Case SqlKind.Guid
                Dim g As Guid
                If TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length = 16 Then Return New Guid(DirectCast(v, Byte())).ToString().ToUpperInvariant()
                If Guid.TryParse(CStr(v), g) Then Return g.ToString().ToUpperInvariant()
                Throw New SqlError("Conversion failed when converting from a character string to uniqueidentifier.", 8169)
        End Select
        Return v
    End Function

    Private Function TryDateStyle(s As String, style As Object, ByRef d As DateTime) As Boolean
        Dim st = If(style Is Nothing OrElse TypeOf style Is DBNull, 0L, ToLong(style))
        Dim f As String = Nothing
        Select Case st
            Case 103 : f = "d/M/yyyy"
            Case 3 : f = "d/M/yy"
            Case 104 : f = "d.M.yyyy"
            Case 105 : f = "d-M-yyyy"
            Case 106 : f = "d MMM yyyy"
            Case 110 : f = "M-d-yyyy"
        End Select
        If f IsNot Nothing AndAlso DateTime.TryParseExact(s.Trim(), {f, f & " H:mm:ss", f & " H:mm"}, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Return TryDate(s, d)
    End Function

    Private Function DateStyle(d As DateTime, style As Long) As String
        Select Case style
            Case 1 : Return d.ToString("MM/dd/yy", Inv)
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 3 : Return d.ToString("dd/MM/yy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 106 : Return d.ToString("dd MMM yyyy", Inv)
            Case 108 : Return d.ToString("HH:mm:ss", Inv)
            Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            Case 20, 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 126 : Return d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
            ' Style 0 and any style not listed give yyyy-MM-dd HH:mm:ss.fff here, while SQL
            ' Server's default style 0 gives the 'mon dd yyyy hh:miAM' form.
            Case Else : Return Canon(d)
        End Select
    End Function

    ''' <summary>An SQLite value as the .NET value of a result column's kind (DBNull when it can't be read as one).</summary>
    Function ToKind(c As ColInfo, v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Try
            Select Case c.Kind
                Case SqlKind.TinyInt, SqlKind.SmallInt, SqlKind.Int, SqlKind.BigInt
                    If TypeOf v Is Byte() Then Return DBNull.Value
                    Return ToLong(If(TypeOf v Is String AndAlso CStr(v).Contains("."c), CObj(ToDouble(v)), v))
                Case SqlKind.Bit
                    If TypeOf v Is String AndAlso Boolean.TryParse(CStr(v).Trim(), Nothing) Then Return If(Boolean.Parse(CStr(v).Trim()), 1L, 0L)
                    Return If(ToDouble(v) <> 0, 1L, 0L)
                Case SqlKind.Real, SqlKind.Float
                    Return ToDouble(v)
                Case SqlKind.Decimal
                    Return CDec(ToDouble(v))
                Case SqlKind.Date, SqlKind.DateTime
                    Dim d As DateTime
                    If TypeOf v Is String AndAlso TryDate(CStr(v), d) Then Return If(c.Kind = SqlKind.Date, d.Date, d)
                    Return DBNull.Value
                Case SqlKind.NVarChar
                    If TypeOf v Is String Then Return v
                    If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
                    Return NumText(v)
                Case SqlKind.VarBinary
                    If TypeOf v Is Byte() Then Return v
                    If TypeOf v Is String Then Return Encoding.UTF8.GetBytes(CStr(v))
                    Return DBNull.Value
                Case SqlKind.Guid
                    If TypeOf v Is Byte() Then Return New Guid(DirectCast(v, Byte()))
                    Return Guid.Parse(CStr(v))
            End Select
        Catch ex As Exception
            Return DBNull.Value
        End Try
        Return v
    End Function
End Module

''' <summary>Declared column types of every table, shared by all sessions.</summary>
Friend Class Catalog
    Private Shared Known As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Shared Sub Load(conn As SqliteConnection)
        Dim t As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Dim names As New List(Of String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' AND name <> '__procs'"
            Using rd = cmd.ExecuteReader()
                While rd.Read() : names.Add(rd.GetString(0)) : End While
            End Using
        End Using
        For Each n In names
            Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(" & TSql.Quote(n) & ")"
                Using rd = cmd.ExecuteReader()
                    While rd.Read() : cols(rd.GetString(1)) = rd.GetString(2) : End While
                End Using
            End Using
            t(n) = cols
        Next
        Known = t
    End Sub

    Shared Function HasTable(name As String) As Boolean
        Return Known.ContainsKey(name)
    End Function

    ''' <summary>Declared type of a column, looked up first in the given tables, then in any table.</summary>
    Shared Function ColumnType(col As String, tables As IEnumerable(Of String)) As String
        Dim all = Known
        Dim cols As Dictionary(Of String, String) = Nothing, typ As String = Nothing
        If tables IsNot Nothing Then
            For Each tn In tables
                If all.TryGetValue(tn, cols) AndAlso cols.TryGetValue(col, typ) Then Return typ
            Next
        End If
        For Each cs In all.Values
            If cs.TryGetValue(col, typ) Then Return typ
        Next
        Return Nothing
    End Function
End Class

Friend Class ProcParam
    Public Name As String
    Public Type As String
    Public IsOutput As Boolean
    Public DefaultToks As List(Of Tok)
End Class

''' <summary>One client session: its SQLite connection, variables and transaction.</summary>
Friend Class Engine
    Implements IDisposable
    Public Const VersionText = "Microsoft SQL Server 2012 - 11.0.2100 (stand-in on SQLite)"
    Public Shared DbPath As String
    Public Shared Trace As Boolean
    Public ReadOnly Conn As SqliteConnection
    Public Database As String = "master"
    Public CurrentText As String = ""
    Private Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private VarTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private NoCount As Boolean
    Private TranCount As Integer
    Private TranId As Long
    Private RowCount As Long
    Private DoneToken As Integer = &HFD
    Private Source As String = ""
    Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"CASE", "WHEN", "THEN", "ELSE", "END", "NULL", "DISTINCT", "AND", "OR", "NOT", "IS", "IN", "AS", "SELECT"}

    Sub New()
        Conn = Open(DbPath)
    End Sub

    Shared Function Open(path As String) As SqliteConnection
        Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Pooling = False, .DefaultTimeout = 30}.ToString())
        c.Open()
        c.CreateCollation("SQLTEXT", AddressOf Conv.CompareText)
        c.CreateCollation("SQLDATE", AddressOf Conv.CompareDate)
        c.CreateCollation("SQLDATETIME", AddressOf Conv.CompareDateTime)
        Dim f = Sub(name As String, fn As Func(Of Object(), Object)) c.CreateFunction(Of Object)(name, Function(a As Object()) fn(a))
        f("sqlconvert", Function(a) Conv.SqlConvert(CStr(a(0)), a(1), If(a.Length > 2, a(2), Nothing)))
        f("sqlleft", Function(a) If(IsNull(a(0)) OrElse IsNull(a(1)), DBNull.Value, CObj(Left(Str(a(0)), CInt(ToLong(a(1)))))))
        f("sqlright", Function(a) If(IsNull(a(0)) OrElse IsNull(a(1)), DBNull.Value, CObj(Right(Str(a(0)), CInt(ToLong(a(1)))))))
        f("len", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(CLng(Str(a(0)).TrimEnd(" "c).Length))))
        ' The match is always case-insensitive by ordinal rule, so a case-sensitive column
        ' collation has no effect on CHARINDEX here as it would in SQL Server.
        f("charindex", Function(a) If(IsNull(a(0)) OrElse IsNull(a(1)), DBNull.Value, CObj(CLng(Str(a(1)).IndexOf(Str(a(0)), Math.Max(0, If(a.Length > 2, CInt(ToLong(a(2))) - 1, 0)), StringComparison.OrdinalIgnoreCase) + 1))))
        f("year", Function(a) DatePart("year", a(0)))
        f("month", Function(a) DatePart("month", a(0)))
        f("day", Function(a) DatePart("day", a(0)))
        f("datepart", Function(a) DatePart(CStr(a(0)), a(1)))
        f("dateadd", Function(a) DateAdd(CStr(a(0)), a(1), a(2)))
        f("datediff", Function(a) DateDiff(CStr(a(0)), a(1), a(2)))
        ' CEILING and FLOOR return a float here for any argument, while SQL Server returns the
        ' argument's own type, such as int for an int.
        f("ceiling", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Math.Ceiling(ToDouble(a(0))))))
        f("floor", Function(a) If(IsNull(a(0)), DBNull.Value, CObj(Math.Floor(ToDouble(a(0))))))
        Return c
    End Function

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Shared Function Str(v As Object) As String
        Return CStr(Conv.SqlConvert("nvarchar(max)", v))
    End Function

    Private Shared Function AsDate(v As Object) As DateTime?
        Dim d As DateTime
        If IsNull(v) Then Return Nothing
        If TypeOf v Is String AndAlso Conv.TryDate(CStr(v), d) Then Return d
        Return DateTime.Parse(CStr(Conv.SqlConvert("datetime", v)), CultureInfo.InvariantCulture)
    End Function

    Private Shared Function PartName(p As String) As String
        Select Case p.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
        End Select
        Throw New SqlError($"'{p}' is not a recognized datepart option.", 155)
    End Function

    Private Shared Function DatePart(part As String, v As Object) As Object
        Dim d = AsDate(v)
        If d Is Nothing Then Return DBNull.Value
        Dim x = d.Value
        Select Case PartName(part)
            Case "year" : Return CLng(x.Year)
            Case "quarter" : Return CLng((x.Month + 2) \ 3)
            Case "month" : Return CLng(x.Month)
            Case "dayofyear" : Return CLng(x.DayOfYear)
            Case "day" : Return CLng(x.Day)
            Case "week" : Return CLng((x.DayOfYear + CInt(New DateTime(x.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            ' Sunday is always day 1, as with SQL Server's us_english default. Because RunSet
            ' ignores SET DATEFIRST, nothing changes it in this stub.
            Case "weekday" : Return CLng(x.DayOfWeek) + 1
            Case "hour" : Return CLng(x.Hour)
            Case "minute" : Return CLng(x.Minute)
            Case "second" : Return CLng(x.Second)
            Case Else : Return CLng(x.Millisecond)
        End Select
    End Function

    Private Shared Function DateAdd(part As String, n As Object, v As Object) As Object
        Dim d = AsDate(v)
        If d Is Nothing OrElse IsNull(n) Then Return DBNull.Value
        Dim k = ToLong(n), x = d.Value
        Select Case PartName(part)
            Case "year" : x = x.AddYears(CInt(k))
            Case "quarter" : x = x.AddMonths(CInt(k) * 3)
            Case "month" : x = x.AddMonths(CInt(k))
            Case "week" : x = x.AddDays(k * 7)
            Case "hour" : x = x.AddHours(k)
            Case "minute" : x = x.AddMinutes(k)
            Case "second" : x = x.AddSeconds(k)
            Case "millisecond" : x = x.AddMilliseconds(k)
            Case Else : x = x.AddDays(k)
        End Select
        Return Canon(x)
    End Function

    Private Shared Function DateDiff(part As String, a As Object, b As Object) As Object
        Dim x = AsDate(a), y = AsDate(b)
        If x Is Nothing OrElse y Is Nothing Then Return DBNull.Value
        Select Case PartName(part)
            Case "year" : Return CLng(y.Value.Year - x.Value.Year)
            Case "quarter" : Return CLng((y.Value.Year * 4 + (y.Value.Month - 1) \ 3) - (x.Value.Year * 4 + (x.Value.Month - 1) \ 3))
            Case "month" : Return CLng((y.Value.Year * 12 + y.Value.Month) - (x.Value.Year * 12 + x.Value.Month))
            Case "week" : Return CLng(Math.Floor((y.Value.Date.AddDays(-CInt(y.Value.DayOfWeek)) - x.Value.Date.AddDays(-CInt(x.Value.DayOfWeek))).TotalDays / 7))
            ' Hours, minutes and seconds are counted as whole elapsed units, while SQL Server
            ' counts boundaries crossed. From 10:59 to 11:01, SQL Server's DATEDIFF(hour, …) gives
            ' 1, but this gives 0.
            Case "hour" : Return CLng(Math.Floor((y.Value - x.Value).TotalHours))
            Case "minute" : Return CLng(Math.Floor((y.Value - x.Value).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((y.Value - x.Value).TotalSeconds))
            Case "millisecond" : Return CLng((y.Value - x.Value).TotalMilliseconds)
            Case Else : Return CLng((y.Value.Date - x.Value.Date).TotalDays)
        End Select
    End Function

    ''' <summary>Opens the database once at start: WAL journal, the procedure table, the catalog.</summary>
    Shared Sub Init()
        Using c = Open(DbPath)
            Using cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, sql TEXT)"
                cmd.ExecuteNonQuery()
            End Using
            Catalog.Load(c)
        End Using
    End Sub

    Sub Exec(sql As String, ParamArray args As Object())
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@a" & i, args(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Pooled connection reuse (RESETCONNECTION): a clean session.</summary>
    Sub Reset()
        If TranCount > 0 Then
            Try : Exec("ROLLBACK") : Catch : End Try
            TranCount = 0
        End If
        Vars.Clear() : VarTypes.Clear() : NoCount = False
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Reset()
        Conn.Dispose()
    End Sub

    ' ---- batches and statements ----

    Sub RunBatch(sql As String, w As TdsWriter, inProc As Boolean)
        DoneToken = If(inProc, &HFF, &HFD)
        Dim saved = Source
        Source = sql
        If Trace Then Console.Error.WriteLine("SQL> " & sql)
        Try
            RunList(TSql.ParseBatch(TSql.Tokenize(sql)), w)
        Catch r As ReturnSignal
        Finally
            Source = saved
        End Try
    End Sub

    Private Sub RunList(list As List(Of Stmt), w As TdsWriter)
        For Each s In list
            If s.Cond IsNot Nothing Then
                CurrentText = "IF " & TSql.Render(s.Cond)
                Dim q As New List(Of Tok) From {New Tok(TK.Word, "CASE"), New Tok(TK.Word, "WHEN")}
                q.AddRange(s.Cond)
                q.AddRange({New Tok(TK.Word, "THEN"), New Tok(TK.Num, "1"), New Tok(TK.Word, "ELSE"), New Tok(TK.Num, "0"), New Tok(TK.Word, "END")})
                If Conv.Truthy(Scalar(q)) Then
                    RunList(s.Body, w)
                ElseIf s.ElseBody IsNot Nothing Then
                    RunList(s.ElseBody, w)
                End If
            ElseIf s.Toks Is Nothing Then
                RunList(s.Body, w)
            ElseIf s.Toks.Count > 0 Then
                RunOne(s.Toks, w)
            End If
        Next
    End Sub

    Private Sub Done(w As TdsWriter, curCmd As Integer, count As Long, Optional withCount As Boolean = True)
        w.Done(DoneToken, If(withCount AndAlso Not NoCount, &H11, 1), curCmd, If(withCount, count, 0))
    End Sub

    Private Function NotSupported() As SqlError
        Return New SqlError("The SQL Server stand-in cannot run this statement: " & CurrentText, 40000)
    End Function

    Private Sub RunOne(toks As List(Of Tok), w As TdsWriter)
        CurrentText = TSql.Render(toks)
        Select Case toks(0).Upper()
            Case "SELECT" : RunSelect(toks, w)
            Case "INSERT" : NonQuery(toks, w, &HC3)
            Case "UPDATE" : NonQuery(toks, w, &HC5)
            Case "DELETE" : NonQuery(toks, w, &HC4)
            Case "TRUNCATE" : NonQuery(TSql.Tokenize("DELETE FROM").Concat(toks.Skip(2)).ToList(), w, &HC4)
            Case "DECLARE" : DeclareVars(toks)
            Case "SET" : RunSet(toks)
            Case "USE"
                Dim old = Database
                ' Any database name is accepted and the same SQLite file serves it, while SQL
                ' Server rejects a database that does not exist.
                Database = toks(1).Text
                w.EnvChange(1, Database, old)
            Case "BEGIN" : BeginTran(w) : Done(w, 0, 0, False)
            Case "COMMIT" : CommitTran(w) : Done(w, 0, 0, False)
            Case "ROLLBACK" : RollbackTran(w) : Done(w, 0, 0, False)
            ' PRINT sends no message and SAVE TRANSACTION sets no savepoint here. RollbackTran
            ' takes no name, so ROLLBACK TRANSACTION to a savepoint undoes the whole transaction
            ' in this stub. SQL Server sends PRINT text as an informational message and rolls back
            ' only to the savepoint.
            Case "SAVE", "PRINT", "GO"
            Case "CREATE" : Create(toks) : Done(w, 0, 0, False)
            Case "ALTER" : Alter(toks) : Done(w, 0, 0, False)
            Case "DROP" : Drop(toks) : Done(w, 0, 0, False)
            Case "BACKUP" : Backup(toks) : Done(w, 0, 0, False)
            Case "RESTORE" : Restore(toks) : Done(w, 0, 0, False)
            Case "EXEC", "EXECUTE" : ExecText(toks, w)
            Case "RETURN" : Throw New ReturnSignal(If(toks.Count > 1, CInt(ToLong(Scalar(toks.Skip(1).ToList()))), 0))
            Case Else : Throw NotSupported()
        End Select
    End Sub

    Private Function Command(x As Translated) As SqliteCommand
        If Trace Then Console.Error.WriteLine("  -> " & x.Sql)
        Vars("@__rowcount") = RowCount
        Vars("@__trancount") = CLng(TranCount)
        Dim cmd = Conn.CreateCommand()
        cmd.CommandText = x.Sql
        Dim nums = x.Compared.Where(Function(t) Vars.ContainsKey(t.Text) AndAlso TypeOf Vars(t.Text) IsNot String AndAlso IsNumeric(Vars(t.Text)) AndAlso TypeOf Vars(t.Text) IsNot Boolean).ToList()
        If nums.Count > 0 Then cmd.CommandText = Render(x.Toks.SelectMany(Function(t) If(nums.Contains(t), {New Tok(TK.Word, "CAST"), New Tok(TK.Op, "("), t, New Tok(TK.Word, "AS"), New Tok(TK.Word, "NUMERIC"), New Tok(TK.Op, ")")}, {t})))
        For Each v In x.Vars
            Dim val As Object = Nothing
            If Not Vars.TryGetValue(v, val) Then cmd.Dispose() : Throw New SqlError($"Must declare the scalar variable ""{v}"".", 137)
            cmd.Parameters.AddWithValue(v, If(val, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Class QueryResult
        Public Cols As New List(Of ColInfo)
        Public Rows As New List(Of Object())
    End Class

    Private Function Query(toks As List(Of Tok)) As QueryResult
        Dim x = TSql.Translate(toks)
        Dim res As New QueryResult
        Dim names As String() = Nothing, decl As String() = Nothing
        Using cmd = Command(x)
            Using rd = cmd.ExecuteReader()
                Dim n = rd.FieldCount
                ReDim names(n - 1), decl(n - 1)
                For i = 0 To n - 1 : names(i) = rd.GetName(i) : Next
                Dim first = True
                While rd.Read()
                    If first Then
                        For i = 0 To n - 1 : decl(i) = rd.GetDataTypeName(i) : Next
                        first = False
                    End If
                    Dim vals(n - 1) As Object
                    rd.GetValues(vals)
                    res.Rows.Add(vals)
                End While
                If first Then
                    For i = 0 To n - 1
                        Try : decl(i) = rd.GetDataTypeName(i) : Catch : End Try
                    Next
                End If
            End Using
        End Using
        Describe(x, names, decl, res)
        Return res
    End Function

    ''' <summary>Result column types: the declared type of a table column, else a hint from the select list, else the values.</summary>
    Private Sub Describe(x As Translated, names As String(), decl As String(), res As QueryResult)
        Dim items = TSql.SelectItems(x.Toks)
        Dim useItems = items IsNot Nothing AndAlso items.Count = names.Length AndAlso Not items.Any(Function(it) it.Count > 0 AndAlso it(it.Count - 1).IsOp("*"))
        Dim tables = x.Toks.Where(Function(t) t.IsName AndAlso Catalog.HasTable(t.Text)).Select(Function(t) t.Text).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
        For i = 0 To names.Length - 1
            Dim c As ColInfo = Nothing
            Dim d = decl(i)
            If d IsNot Nothing AndAlso Not {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(d) Then c = ColInfo.FromTypeName(d)
            If c IsNot Nothing AndAlso c.Kind = SqlKind.Decimal AndAlso d.IndexOf("money", StringComparison.OrdinalIgnoreCase) < 0 Then
                Dim full = ColInfo.FromTypeName(Catalog.ColumnType(names(i), tables))
                If full IsNot Nothing AndAlso full.Kind = SqlKind.Decimal Then c = full Else c.Precision = 38 : c.Scale = ScaleOf(res.Rows, i)
            End If
            If c Is Nothing AndAlso useItems Then c = Hint(items(i), tables)
            If c Is Nothing AndAlso useItems AndAlso VarTypes.ContainsKey(StripAlias(items(i))(0).Text) AndAlso StripAlias(items(i)).Count = 1 Then c = ColInfo.FromTypeName(VarTypes(StripAlias(items(i))(0).Text))
            If c Is Nothing Then c = FromValues(res.Rows, i, names(i), tables)
            ' An int column widens to bigint only when some row's value needs it, so the reported
            ' type can change with the data, which SQL Server's result types do not.
            If c.Kind = SqlKind.Int AndAlso res.Rows.Any(Function(r) TypeOf r(i) Is Long AndAlso (CLng(r(i)) > Integer.MaxValue OrElse CLng(r(i)) < Integer.MinValue)) Then c.Kind = SqlKind.BigInt
            If c.Kind = SqlKind.NVarChar AndAlso Not c.IsMax AndAlso res.Rows.Any(Function(r) TypeOf r(i) Is String AndAlso CStr(r(i)).Length > 4000) Then c.IsMax = True
            res.Cols.Add(c.Named(If(useItems AndAlso Unnamed(items(i)), "", names(i))))
        Next
    End Sub

    Private Shared Function ScaleOf(rows As List(Of Object()), i As Integer) As Byte
        Dim s = 0
        For Each r In rows
            If TypeOf r(i) Is Double Then
                Try
                    s = Math.Max(s, (Decimal.GetBits(CDec(CDbl(r(i))))(3) >> 16) And &HFF)
                Catch
                End Try
            End If
        Next
        Return CByte(Math.Min(s, 10))
    End Function

    Private Shared Function StripAlias(it As List(Of Tok)) As List(Of Tok)
        If it.Count >= 3 AndAlso it(it.Count - 2).IsWord("AS") Then Return it.GetRange(0, it.Count - 2)
        If it.Count >= 2 AndAlso it(it.Count - 1).IsName AndAlso Not it(it.Count - 1).IsWord("END") AndAlso Not it(it.Count - 2).IsOp(".") AndAlso
           (it(it.Count - 2).IsOp(")") OrElse it(it.Count - 2).IsName OrElse it(it.Count - 2).Kind = TK.Num OrElse it(it.Count - 2).Kind = TK.Str) Then Return it.GetRange(0, it.Count - 1)
        Return it
    End Function

    Private Shared Function Unnamed(it As List(Of Tok)) As Boolean
        Dim e = StripAlias(it)
        If e.Count < it.Count Then Return False
        If e.Count = 1 AndAlso e(0).IsName AndAlso Not Keywords.Contains(e(0).Text) Then Return False
        If e.Count >= 3 AndAlso e.Count Mod 2 = 1 AndAlso Enumerable.Range(0, e.Count).All(Function(k) If(k Mod 2 = 0, e(k).IsName, e(k).IsOp("."))) Then Return False
        Return True
    End Function

    Private Shared Function Hint(item As List(Of Tok), tables As List(Of String)) As ColInfo
        Dim it = StripAlias(item)
        If it.Count = 0 Then Return Nothing
        Dim t0 = it(0)
        If t0.IsWord("sqlconvert") AndAlso it.Count > 2 Then Return ColInfo.FromTypeName(it(2).Text)
        If t0.IsWord("COUNT") Then Return ColInfo.FromTypeName("int")
        If t0.IsWord("COUNT_BIG") Then Return ColInfo.FromTypeName("bigint")
        If t0.IsWord("last_insert_rowid") Then Return ColInfo.FromTypeName("numeric(38,0)")
        If t0.IsWord("dateadd") OrElse t0.Text.StartsWith("strftime(", StringComparison.Ordinal) Then Return ColInfo.FromTypeName("datetime")
        If t0.IsWord("SUM", "MAX", "MIN", "AVG", "ROUND", "ifnull", "ABS", "COALESCE") Then
            For q = 1 To it.Count - 1
                If it(q).IsWord("sqlconvert") AndAlso q + 2 < it.Count Then Return ColInfo.FromTypeName(it(q + 2).Text)
                If it(q).IsWord("DISTINCT") OrElse it(q).IsOp("(") Then Continue For
                If it(q).IsName AndAlso q + 1 < it.Count AndAlso (it(q + 1).IsOp("(") OrElse it(q + 1).IsOp(".")) Then Continue For
                If it(q).IsOp(".") Then Continue For
                If it(q).IsName AndAlso Not Keywords.Contains(it(q).Text) Then Return ColInfo.FromTypeName(Catalog.ColumnType(it(q).Text, tables))
                Return Nothing
            Next
        End If
        Return Nothing
    End Function

    Private Shared Function FromValues(rows As List(Of Object()), i As Integer, name As String, tables As List(Of String)) As ColInfo
        Dim hasStr = False, hasDbl = False, hasLong = False, hasBlob = False
        For Each r In rows
            Dim v = r(i)
            If TypeOf v Is String Then hasStr = True
            If TypeOf v Is Double Then hasDbl = True
            If TypeOf v Is Long Then hasLong = True
            If TypeOf v Is Byte() Then hasBlob = True
        Next
        If hasBlob Then Return ColInfo.FromTypeName("varbinary(max)")
        ' Text is reported as nvarchar(4000) whatever length the expression has, where SQL Server
        ' reports the expression's own type and length.
        If hasStr Then Return ColInfo.FromTypeName("nvarchar(4000)")
        If hasDbl Then Return ColInfo.FromTypeName("float")
        If hasLong Then Return ColInfo.FromTypeName("int")
        ' With no rows and no declared or hinted type, a column is reported as int, whatever SQL
        ' Server would report for that expression.
        Return If(ColInfo.FromTypeName(Catalog.ColumnType(name, tables)), ColInfo.FromTypeName("int"))
    End Function

    Private Function Scalar(expr As List(Of Tok)) As Object
        Dim q As New List(Of Tok) From {New Tok(TK.Word, "SELECT")}
        q.AddRange(expr)
        Dim r = Query(q)
        Return If(r.Rows.Count > 0, r.Rows(0)(0), DBNull.Value)
    End Function

    Private Sub Assign(name As String, v As Object)
        If Not Vars.ContainsKey(name) Then Throw New SqlError($"Must declare the scalar variable ""{name}"".", 137)
        Dim typ As String = Nothing
        Vars(name) = If(VarTypes.TryGetValue(name, typ), Conv.SqlConvert(typ, v), v)
    End Sub

    Private Sub RunSelect(toks As List(Of Tok), w As TdsWriter)
        Dim j = 1
        If j < toks.Count AndAlso toks(j).IsWord("DISTINCT", "ALL") Then j += 1
        If j < toks.Count AndAlso toks(j).IsWord("TOP") Then j = If(toks(j + 1).IsOp("("), TSql.MatchParen(toks, j + 1) + 1, j + 2)
        Dim e = j, d = 0
        While e < toks.Count AndAlso Not (d = 0 AndAlso toks(e).IsWord("FROM", "WHERE", "ORDER", "GROUP", "UNION"))
            If toks(e).IsOp("(") Then d += 1
            If toks(e).IsOp(")") Then d -= 1
            e += 1
        End While
        Dim items = TSql.SplitTop(toks, j, e)
        If items.Any(Function(it) it.Count > 2 AndAlso it(0).IsName AndAlso it(1).IsOp("=")) Then
            ' SELECT alias = expr becomes SELECT expr AS alias
            Dim q = toks.GetRange(0, j)
            For Each it In items
                If q.Count > j Then q.Add(New Tok(TK.Op, ","))
                If it.Count > 2 AndAlso it(0).IsName AndAlso it(1).IsOp("=") Then
                    q.AddRange(it.Skip(2)) : q.Add(New Tok(TK.Word, "AS")) : q.Add(New Tok(TK.Ident, it(0).Text))
                Else
                    q.AddRange(it)
                End If
            Next
            q.AddRange(toks.Skip(e))
            toks = q
        End If
        If j + 1 < toks.Count AndAlso toks(j).Kind = TK.Var AndAlso toks(j + 1).IsOp("=") Then
            ' SELECT @a = expr, @b = expr FROM … assigns the values of the last row
            Dim targets As New List(Of String)
            Dim q = toks.GetRange(0, j)
            For Each it In TSql.SplitTop(toks, j, e)
                targets.Add(it(0).Text)
                If q.Count > j Then q.Add(New Tok(TK.Op, ","))
                q.AddRange(it.Skip(2))
            Next
            q.AddRange(toks.Skip(e))
            Dim r = Query(q)
            If r.Rows.Count > 0 Then
                For k = 0 To targets.Count - 1 : Assign(targets(k), r.Rows(r.Rows.Count - 1)(k)) : Next
            End If
            RowCount = r.Rows.Count
            Return
        End If
        Dim res = Query(toks)
        Dim rs As New TdsWriter ' a whole result set or nothing, so that an error never leaves half a row
        rs.ColMetadata(res.Cols)
        For Each row In res.Rows : rs.Row(res.Cols, row) : Next
        w.Append(rs)
        RowCount = res.Rows.Count
        Done(w, &HC1, res.Rows.Count)
    End Sub

    Private Sub NonQuery(toks As List(Of Tok), w As TdsWriter, curCmd As Integer)
        Dim x = TSql.Translate(toks)
        Using cmd = Command(x)
            RowCount = cmd.ExecuteNonQuery()
        End Using
        Done(w, curCmd, RowCount)
    End Sub

    Private Sub DeclareVars(toks As List(Of Tok))
        For Each p In TSql.SplitTop(toks, 1, toks.Count)
            Dim name = p(0).Text
            Dim j = 1
            If j < p.Count AndAlso p(j).IsWord("AS") Then j += 1
            If j < p.Count AndAlso p(j).IsWord("TABLE", "CURSOR") Then Throw NotSupported()
            Dim eq = p.FindIndex(j, Function(t) t.IsOp("="))
            VarTypes(name) = TSql.TypeText(p, j, If(eq > 0, eq, p.Count))
            Vars(name) = DBNull.Value
            If eq > 0 Then Assign(name, Scalar(p.GetRange(eq + 1, p.Count - eq - 1)))
        Next
    End Sub

    Private Sub RunSet(toks As List(Of Tok))
        If toks.Count >= 3 AndAlso toks(1).Kind = TK.Var Then
            Dim expr = toks.Skip(3).ToList()
            If toks(2).Text <> "=" Then
                expr.Insert(0, New Tok(TK.Op, "("))
                expr.InsertRange(0, {toks(1), New Tok(TK.Op, toks(2).Text.Substring(0, 1))})
                expr.Add(New Tok(TK.Op, ")"))
            End If
            Assign(toks(1).Text, Scalar(expr))
        ElseIf toks.Count >= 3 AndAlso toks(1).IsWord("NOCOUNT") Then
            NoCount = toks(2).IsWord("ON")
        End If
    End Sub

    ' ---- transactions ----

    Sub BeginTran(w As TdsWriter)
        If TranCount = 0 Then
            ' BEGIN IMMEDIATE takes SQLite's write lock on the whole database at once, so another
            ' session's writes wait until this one commits or rolls back. SQL Server locks only
            ' the rows and pages a transaction touches.
            Exec("BEGIN IMMEDIATE")
            TranId += 1
            w.EnvTran(8, TranId)
        End If
        TranCount += 1
    End Sub

    Sub CommitTran(w As TdsWriter)
        If TranCount = 0 Then Throw New SqlError("The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3902)
        TranCount -= 1
        If TranCount = 0 Then
            Exec("COMMIT")
            w.EnvTran(9, TranId)
        End If
    End Sub

    Sub RollbackTran(w As TdsWriter, Optional quiet As Boolean = False)
        If TranCount = 0 Then
            If quiet Then Return
            Throw New SqlError("The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.", 3903)
        End If
        TranCount = 0
        Try : Exec("ROLLBACK") : Catch : End Try
        w.EnvTran(10, TranId)
    End Sub

    ' ---- DDL, backup and restore ----

    Private Sub Create(toks As List(Of Tok))
        Select Case toks(1).Upper()
            Case "TABLE"
                Exec(TSql.CreateTable(toks))
                Dim i = 2
                RoundDecimals(TSql.ObjectName(toks, i))
            Case "PROC", "PROCEDURE"
                StoreProc(toks)
            Case "VIEW"
                Dim i = 2
                Dim name = TSql.ObjectName(toks, i)
                Exec("CREATE VIEW " & TSql.Quote(name) & " AS " & TSql.Translate(toks.Skip(i + 1).ToList()).Sql)
            ' CREATE DATABASE, INDEX and STATISTICS do nothing here. A UNIQUE index therefore does
            ' not reject duplicate keys as it would in SQL Server.
            Case "DATABASE", "INDEX", "UNIQUE", "CLUSTERED", "NONCLUSTERED", "STATISTICS"
                Return
            Case Else
                Throw NotSupported()
        End Select
        Catalog.Load(Conn)
    End Sub

    Private Sub Alter(toks As List(Of Tok))
        If toks(1).IsWord("DATABASE") Then Return ' SINGLE_USER / MULTI_USER: sessions here never block a restore
        If toks(1).IsWord("PROC", "PROCEDURE") Then StoreProc(toks) : Return
        If Not toks(1).IsWord("TABLE") Then Throw NotSupported()
        Dim i = 2
        Dim table = TSql.ObjectName(toks, i)
        If Not Catalog.HasTable(table) Then Throw New SqlError($"Cannot find the object ""{table}"" because it does not exist or you do not have permissions.", 4902)
        If i >= toks.Count Then Throw NotSupported()
        Select Case toks(i).Upper()
            Case "ADD"
                For Each p In TSql.SplitTop(toks, i + 1, toks.Count)
                    If p.Count > 0 AndAlso p(0).IsWord("COLUMN") Then p.RemoveAt(0)
                    ' Constraints in ADD are skipped, so a CHECK, UNIQUE, FOREIGN KEY or DEFAULT
                    ' added this way is neither enforced nor applied here, unlike in SQL Server.
                    If p.Count = 0 OrElse p(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "DEFAULT") Then Continue For
                    If Catalog.ColumnType(p(0).Text, {table}) IsNot Nothing AndAlso ColumnIn(table, p(0).Text) Then
                        Throw New SqlError($"Column names in each table must be unique. Column name '{p(0).Text}' in table '{table}' is specified more than once.", 2705)
                    End If
                    Exec("ALTER TABLE " & TSql.Quote(table) & " ADD COLUMN " & TSql.ColumnDef(p))
                Next
                RoundDecimals(table)
            Case "ALTER"
                Dim col = toks(i + 2).Text
                If Not ColumnIn(table, col) Then Throw New SqlError($"ALTER TABLE ALTER COLUMN failed because column '{col}' does not exist in table '{table}'.", 4924)
                Dim e = i + 4
                If e < toks.Count AndAlso toks(e).IsOp("(") Then e = TSql.MatchParen(toks, e) + 1
                Dim wanted = ColInfo.FromTypeName(TSql.TypeText(toks, i + 3, e))
                Dim have = ColInfo.FromTypeName(Catalog.ColumnType(col, {table}))
                ' SQLite keeps any length, so a new length or nullability needs no change; another kind of value does.
                If wanted Is Nothing OrElse have Is Nothing OrElse wanted.Kind <> have.Kind Then Throw NotSupported()
            Case "DROP"
                If toks(i + 1).IsWord("COLUMN") Then Exec("ALTER TABLE " & TSql.Quote(table) & " DROP COLUMN " & TSql.Quote(toks(i + 2).Text))
            Case "WITH", "CHECK", "NOCHECK"
            Case Else
                Throw NotSupported()
        End Select
        Catalog.Load(Conn)
    End Sub

    ''' <summary>Values stored in decimal(p,s) and money columns are rounded to their scale, as SQL Server stores them.</summary>
    Private Sub RoundDecimals(table As String)
        Dim cols As New List(Of KeyValuePair(Of String, Integer))
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
            cmd.Parameters.AddWithValue("@t", table)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim c = ColInfo.FromTypeName(rd.GetString(1))
                    If c IsNot Nothing AndAlso c.Kind = SqlKind.Decimal Then cols.Add(New KeyValuePair(Of String, Integer)(rd.GetString(0), c.Scale))
                End While
            End Using
        End Using
        For Each c In cols
            Dim col = TSql.Quote(c.Key), t = TSql.Quote(table), r = $"round({col}, {c.Value})"
            For Each ev In {"INSERT", "UPDATE OF " & col}
                Dim name = TSql.Quote($"round {table}.{c.Key} {ev.Split(" "c)(0)}")
                Exec($"DROP TRIGGER IF EXISTS {name}")
                Exec($"CREATE TRIGGER {name} AFTER {ev} ON {t} WHEN typeof(NEW.{col}) = 'real' AND NEW.{col} <> round(NEW.{col}, {c.Value}) BEGIN UPDATE {t} SET {col} = {r} WHERE rowid = NEW.rowid; END")
            Next
        Next
    End Sub

    Private Function ColumnIn(table As String, col As String) As Boolean
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT count(*) FROM pragma_table_info(@t) WHERE name = @c COLLATE NOCASE"
            cmd.Parameters.AddWithValue("@t", table)
            cmd.Parameters.AddWithValue("@c", col)
            Return CLng(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Private Sub Drop(toks As List(Of Tok))
        Dim i = 2
        Dim ifExists = toks.Count > 3 AndAlso toks(2).IsWord("IF") AndAlso toks(3).IsWord("EXISTS")
        If ifExists Then i = 4
        Select Case toks(1).Upper()
            Case "TABLE", "VIEW"
                Exec("DROP " & toks(1).Upper() & If(ifExists, " IF EXISTS ", " ") & TSql.Quote(TSql.ObjectName(toks, i)))
                Catalog.Load(Conn)
            Case "PROC", "PROCEDURE"
                ' Dropping a procedure that does not exist is silent here, while SQL Server raises
                ' error 3701 unless IF EXISTS is given.
                Exec("DELETE FROM __procs WHERE name = @a0", TSql.ObjectName(toks, i))
            ' DROP INDEX, DATABASE, STATISTICS and CONSTRAINT do nothing here, while SQL Server
            ' would drop the object or report it missing.
            Case "INDEX", "DATABASE", "STATISTICS", "CONSTRAINT"
            Case Else
                Throw NotSupported()
        End Select
    End Sub

    Private Function DiskPath(toks As List(Of Tok)) As String
        Dim i = toks.FindIndex(Function(t) t.IsWord("DISK"))
        If i < 0 OrElse i + 2 >= toks.Count Then Throw NotSupported()
        Dim e = toks.FindIndex(i + 2, Function(t) t.IsWord("WITH"))
        Dim v = Scalar(toks.GetRange(i + 2, If(e < 0, toks.Count, e) - i - 2))
        If IsNull(v) Then Throw NotSupported()
        Return CStr(v).Trim().Replace("\"c, "/"c)
    End Function

    ''' <summary>BACKUP DATABASE … TO DISK = path: a consistent copy of the database file.</summary>
    Private Sub Backup(toks As List(Of Tok))
        If TranCount > 0 Then Throw New SqlError("Cannot perform a backup or restore operation within a transaction.", 3021)
        Dim path = DiskPath(toks)
        Dim dir = IO.Path.GetDirectoryName(IO.Path.GetFullPath(path))
        If Not String.IsNullOrEmpty(dir) Then Directory.CreateDirectory(dir)
        ' The file is always deleted first, so NOINIT does not append a new backup set as in SQL
        ' Server. The database name in the statement is not checked, and what is written is an
        ' SQLite database file, not a SQL Server backup.
        If File.Exists(path) Then File.Delete(path)
        Exec("VACUUM INTO @a0", path)
        Console.Error.WriteLine($"{DateTime.Now:HH:mm:ss} backup written to {path}")
    End Sub

    ''' <summary>RESTORE DATABASE … FROM DISK = path: the backup's pages replace the live database.</summary>
    Private Sub Restore(toks As List(Of Tok))
        If TranCount > 0 Then Throw New SqlError("Cannot perform a backup or restore operation within a transaction.", 3021)
        Dim path = DiskPath(toks)
        If Not File.Exists(path) Then Throw New SqlError($"Cannot open backup device '{path}'. Operating system error 2(The system cannot find the file specified.).", 3201)
        Using src As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Mode = SqliteOpenMode.ReadOnly, .Pooling = False}.ToString())
            src.Open()
            ' The database named in RESTORE is not checked: any backup file read here replaces the
            ' single database, while SQL Server restores only the named database.
            src.BackupDatabase(Conn)
        End Using
        Catalog.Load(Conn)
        Console.Error.WriteLine($"{DateTime.Now:HH:mm:ss} database restored from {path}")
    End Sub

    ' ---- procedures ----

    Private Sub StoreProc(toks As List(Of Tok))
        Dim i = 2
        Dim name = TSql.ObjectName(toks, i)
        Dim text = Source.Substring(toks(0).Pos)
        ' Because INSERT OR REPLACE is used, CREATE PROCEDURE overwrites an existing procedure and
        ' ALTER PROCEDURE creates a missing one, where SQL Server refuses both. The body is also
        ' not parsed until the procedure runs, while SQL Server reports syntax errors at CREATE.
        Exec("INSERT OR REPLACE INTO __procs (name, sql) VALUES (@a0, @a1)", name, text)
    End Sub

    Private Function LoadProc(name As String, ByRef body As List(Of Tok), ByRef text As String) As List(Of ProcParam)
        Dim n = TSql.Tokenize(name)
        Dim k = 0
        name = TSql.ObjectName(n, k)
        Using cmd = Conn.CreateCommand()
            cmd.CommandText = "SELECT sql FROM __procs WHERE name = @n"
            cmd.Parameters.AddWithValue("@n", name)
            text = TryCast(cmd.ExecuteScalar(), String)
        End Using
        If text Is Nothing Then Throw New SqlError($"Could not find stored procedure '{name}'.", 2812)
        Dim toks = TSql.Tokenize(text)
        Dim i = 2
        TSql.ObjectName(toks, i)
        Dim d = 0, asAt = -1
        For q = i To toks.Count - 1
            If toks(q).IsOp("(") Then d += 1
            If toks(q).IsOp(")") Then d -= 1
            If d = 0 AndAlso toks(q).IsWord("AS") AndAlso (q + 1 >= toks.Count OrElse Not (toks(q - 1).Kind = TK.Var)) Then asAt = q : Exit For
        Next
        If asAt < 0 Then Throw New SqlError($"Incorrect syntax in procedure '{name}'.", 102)
        Dim ps = toks.GetRange(i, asAt - i)
        If ps.Count > 0 AndAlso ps(0).IsOp("(") Then ps = ps.GetRange(1, ps.Count - 2)
        Dim list As New List(Of ProcParam)
        For Each p In TSql.SplitTop(ps, 0, ps.Count)
            If p.Count = 0 Then Continue For
            Dim pp As New ProcParam With {.Name = p(0).Text}
            Dim j = 1
            If j < p.Count AndAlso p(j).IsWord("AS") Then j += 1
            Dim e = j + 1
            If e < p.Count AndAlso p(e).IsOp("(") Then e = TSql.MatchParen(p, e) + 1
            pp.Type = TSql.TypeText(p, j, e)
            Dim eq = p.FindIndex(e, Function(t) t.IsOp("="))
            pp.IsOutput = p.Skip(e).Any(Function(t) t.IsWord("OUTPUT", "OUT"))
            If eq >= 0 Then pp.DefaultToks = p.Skip(eq + 1).TakeWhile(Function(t) Not t.IsWord("OUTPUT", "OUT", "READONLY")).ToList()
            list.Add(pp)
        Next
        body = toks.Skip(asAt + 1).ToList()
        Return list
    End Function

    ''' <summary>Runs a stored procedure; output arguments receive their values. Returns the RETURN status.</summary>
    Function CallProc(name As String, args As List(Of RpcParam), w As TdsWriter) As Integer
        Dim body As List(Of Tok) = Nothing, text As String = Nothing
        Dim ps = LoadProc(name, body, text)
        Dim outerVars = Vars, outerTypes = VarTypes, outerSource = Source, outerDone = DoneToken
        Vars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        VarTypes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Source = text
        DoneToken = &HFF
        Dim bound As New Dictionary(Of ProcParam, RpcParam)
        Dim status = 0
        Try
            For k = 0 To ps.Count - 1
                Dim pp = ps(k)
                Dim a = args.FirstOrDefault(Function(x) Not String.IsNullOrEmpty(x.Name) AndAlso String.Equals(x.Name, pp.Name, StringComparison.OrdinalIgnoreCase))
                If a Is Nothing AndAlso k < args.Count AndAlso String.IsNullOrEmpty(args(k).Name) Then a = args(k)
                VarTypes(pp.Name) = pp.Type
                Vars(pp.Name) = DBNull.Value
                If a IsNot Nothing Then
                    Vars(pp.Name) = Conv.SqlConvert(pp.Type, a.Value)
                    bound(pp) = a
                ElseIf pp.DefaultToks IsNot Nothing Then
                    Assign(pp.Name, Scalar(pp.DefaultToks))
                Else
                    Throw New SqlError($"Procedure or function '{name}' expects parameter '{pp.Name}', which was not supplied.", 201)
                End If
            Next
            Try
                RunList(TSql.ParseBatch(body), w)
            Catch r As ReturnSignal
                status = r.Value
            End Try
            For Each kv In bound
                If kv.Key.IsOutput AndAlso kv.Value.IsOutput Then kv.Value.Value = Vars(kv.Key.Name)
            Next
        Finally
            Vars = outerVars : VarTypes = outerTypes : Source = outerSource : DoneToken = outerDone
        End Try
        Return status
    End Function

    ''' <summary>EXEC [@rc =] proc [@p =] value [OUTPUT], …</summary>
    Private Sub ExecText(toks As List(Of Tok), w As TdsWriter)
        Dim i = 1
        Dim rcVar As String = Nothing
        If i + 1 < toks.Count AndAlso toks(i).Kind = TK.Var AndAlso toks(i + 1).IsOp("=") Then rcVar = toks(i).Text : i += 2
        If toks(i).Kind <> TK.Word AndAlso toks(i).Kind <> TK.Ident Then Throw NotSupported()
        Dim name = TSql.ObjectName(toks, i)
        Dim args As New List(Of RpcParam)
        Dim targets As New Dictionary(Of RpcParam, String)
        If i < toks.Count Then
            For Each part In TSql.SplitTop(toks, i, toks.Count)
                If part.Count = 0 Then Continue For
                Dim p As New RpcParam With {.Name = ""}
                Dim j = 0
                If part.Count >= 2 AndAlso part(0).Kind = TK.Var AndAlso part(1).IsOp("=") Then p.Name = part(0).Text : j = 2
                p.IsOutput = part(part.Count - 1).IsWord("OUTPUT", "OUT")
                Dim expr = part.GetRange(j, part.Count - j - If(p.IsOutput, 1, 0))
                ' Each argument is evaluated as a full expression here, so EXEC p @x = 1 + 1 runs.
                ' SQL Server accepts only constants, variables or DEFAULT as EXEC arguments.
                p.Value = Scalar(expr)
                If p.IsOutput AndAlso expr.Count = 1 AndAlso expr(0).Kind = TK.Var Then targets(p) = expr(0).Text
                args.Add(p)
            Next
        End If
        Dim status = CallProc(name, args, w)
        For Each kv In targets : Assign(kv.Value, kv.Key.Value) : Next
        If rcVar IsNot Nothing Then Assign(rcVar, CLng(status))
    End Sub

    ''' <summary>One RPC request: sp_executesql or a named procedure, with RETURNSTATUS, output values and DONEPROC.</summary>
    Sub RunRpc(c As RpcCall, w As TdsWriter, last As Boolean)
        Dim status = 0
        Dim name = c.ProcName.Trim()
        CurrentText = "EXEC " & name
        If name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim outerVars = Vars, outerTypes = VarTypes
            Vars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            VarTypes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Try
                ' The declaration string in the second parameter is not parsed. Each passed value
                ' keeps the type it arrived with, instead of being converted to the declared type
                ' as SQL Server does.
                For Each p In c.Params.Skip(2) : Vars(p.Name) = p.Value : Next
                RunBatch(CStr(c.Params(0).Value), w, True)
                For Each p In c.Params.Skip(2).Where(Function(x) x.IsOutput) : p.Value = Vars(p.Name) : Next
            Finally
                Vars = outerVars : VarTypes = outerTypes
            End Try
        Else
            If Trace Then Console.Error.WriteLine("RPC> " & name & " " & String.Join(", ", c.Params.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))))
            status = CallProc(name, c.Params, w)
        End If
        w.ReturnStatus(status)
        For k = 0 To c.Params.Count - 1
            Dim p = c.Params(k)
            If p.IsOutput Then w.ReturnValue(k, p.Name, p.Type, p.Value)
        Next
        w.Done(&HFE, If(last, 0, 1), 0, 0)
    End Sub
End Class
