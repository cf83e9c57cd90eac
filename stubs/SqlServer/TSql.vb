' Stand-in for Microsoft SQL Server (not available here): T-SQL tokens, statements and their translation to SQLite.
Imports System.Text

Friend Enum TK
    Word
    Ident
    Str
    Num
    Var
    Op
End Enum

Friend Class Tok
    Public Kind As TK
    Public Text As String
    Public Pos As Integer

    Sub New(kind As TK, text As String, Optional pos As Integer = -1)
        Me.Kind = kind : Me.Text = text : Me.Pos = pos
    End Sub

    Function IsWord(ParamArray names As String()) As Boolean
        If Kind <> TK.Word Then Return False
        For Each n In names
            If String.Equals(Text, n, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Function IsOp(s As String) As Boolean
        Return Kind = TK.Op AndAlso Text = s
    End Function

    ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Word OrElse Kind = TK.Ident
        End Get
    End Property

    Function Upper() As String
        Return If(Kind = TK.Word, Text.ToUpperInvariant(), "")
    End Function
End Class

''' <summary>A statement: a plain one (Toks), a BEGIN…END block or an IF…ELSE.</summary>
Friend Class Stmt
    Public Toks As List(Of Tok)
    Public Cond As List(Of Tok)
    Public Body As List(Of Stmt)
    Public ElseBody As List(Of Stmt)
End Class

''' <summary>SQLite text of a translated statement and the variables it reads.</summary>
Friend Class Translated
    Public Sql As String
    Public Vars As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Toks As List(Of Tok)
    ''' <summary>Variables compared with another value: a number in one converts the text it meets, as SQL Server does.</summary>
    Public Compared As New List(Of Tok)
End Class

Friend Module TSql
    Private ReadOnly Hints As String() = {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "PAGLOCK", "READUNCOMMITTED", "READCOMMITTED", "SERIALIZABLE", "XLOCK", "NOWAIT"}

    Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim start = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10) : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                r.Add(New Tok(TK.Str, Quoted(sql, i, "'"c), start))
            ElseIf c = "["c Then
                r.Add(New Tok(TK.Ident, Quoted(sql, i, "]"c), start))
            ElseIf c = """"c Then
                r.Add(New Tok(TK.Ident, Quoted(sql, i, """"c), start))
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".Contains(sql(i))) : i += 1 : End While
                r.Add(New Tok(TK.Var, sql.Substring(start, i - start), start))
            ElseIf c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                i += 2
                While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                Dim hex = sql.Substring(start + 2, i - start - 2)
                r.Add(New Tok(TK.Num, "X'" & If(hex.Length Mod 2 = 1, "0", "") & hex & "'", start))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso i + 1 < n AndAlso (Char.IsDigit(sql(i + 1)) OrElse ((sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) AndAlso i + 2 < n AndAlso Char.IsDigit(sql(i + 2)))) Then
                    i += 2
                    While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
                r.Add(New Tok(TK.Num, sql.Substring(start, i - start), start))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_$#@".Contains(sql(i))) : i += 1 : End While
                r.Add(New Tok(TK.Word, sql.Substring(start, i - start), start))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If {"<>", "!=", ">=", "<=", "!<", "!>", "||", "+=", "-=", "*=", "/="}.Contains(two) Then
                    r.Add(New Tok(TK.Op, two, start)) : i += 2
                Else
                    r.Add(New Tok(TK.Op, c.ToString(), start)) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Private Function Quoted(sql As String, ByRef i As Integer, close As Char) As String
        Dim sb As New StringBuilder
        i += 1
        While i < sql.Length
            If sql(i) = close Then
                If i + 1 < sql.Length AndAlso sql(i + 1) = close Then
                    sb.Append(close) : i += 2 : Continue While
                End If
                i += 1
                Return sb.ToString()
            End If
            sb.Append(sql(i)) : i += 1
        End While
        Throw New SqlError(If(close = "'"c, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.", "Unclosed identifier [" & sb.ToString()), 105)
    End Function

    Function Render(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder
        For Each t In toks
            If sb.Length > 0 Then sb.Append(" "c)
            Select Case t.Kind
                Case TK.Ident : sb.Append(""""c).Append(t.Text.Replace("""", """""")).Append(""""c)
                Case TK.Str : sb.Append("'"c).Append(t.Text.Replace("'", "''")).Append("'"c)
                Case TK.Var : sb.Append(t.Text.ToLowerInvariant())
                Case Else : sb.Append(t.Text)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>Index of the parenthesis closing the one at index open.</summary>
    Function MatchParen(a As IList(Of Tok), open As Integer) As Integer
        Dim d = 0
        For k = open To a.Count - 1
            If a(k).IsOp("(") Then d += 1
            If a(k).IsOp(")") Then
                d -= 1
                If d = 0 Then Return k
            End If
        Next
        Throw New SqlError("Incorrect syntax: missing ')'.", 102)
    End Function

    ''' <summary>Splits a(from..to-1) at the commas outside parentheses.</summary>
    Function SplitTop(a As IList(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim d = 0
        For k = from To [to] - 1
            Dim t = a(k)
            If t.IsOp("(") Then d += 1
            If t.IsOp(")") Then d -= 1
            If d = 0 AndAlso t.IsOp(",") Then
                r.Add(New List(Of Tok))
            Else
                r(r.Count - 1).Add(t)
            End If
        Next
        Return r
    End Function

    Function TypeText(a As IList(Of Tok), from As Integer, [to] As Integer) As String
        Dim sb As New StringBuilder
        For k = from To [to] - 1
            sb.Append(a(k).Text)
        Next
        Return sb.ToString()
    End Function

    ' ---- statements ----

    Function ParseBatch(toks As List(Of Tok)) As List(Of Stmt)
        If toks.Count >= 2 AndAlso toks(0).IsWord("CREATE", "ALTER") AndAlso toks(1).IsWord("PROC", "PROCEDURE", "VIEW", "TRIGGER", "FUNCTION") Then
            Return New List(Of Stmt) From {New Stmt With {.Toks = toks}}
        End If
        Dim i = 0
        Return ParseList(toks, i, False)
    End Function

    Private Function ParseList(toks As List(Of Tok), ByRef i As Integer, inBlock As Boolean) As List(Of Stmt)
        Dim r As New List(Of Stmt)
        While i < toks.Count
            If toks(i).IsOp(";") Then i += 1 : Continue While
            If inBlock AndAlso toks(i).IsWord("END") Then Exit While
            If toks(i).IsWord("ELSE") Then Throw New SqlError("Incorrect syntax near the keyword 'ELSE'.", 156)
            r.Add(ParseOne(toks, i))
        End While
        Return r
    End Function

    Private Function ParseOne(toks As List(Of Tok), ByRef i As Integer) As Stmt
        Dim t = toks(i)
        If t.IsWord("BEGIN") AndAlso Not (i + 1 < toks.Count AndAlso toks(i + 1).IsWord("TRAN", "TRANSACTION", "DISTRIBUTED")) Then
            i += 1
            Dim s As New Stmt With {.Body = ParseList(toks, i, True)}
            i += 1
            Return s
        End If
        If t.IsWord("IF") Then
            i += 1
            Dim s As New Stmt With {.Cond = TakeStatement(toks, i, True)}
            s.Body = New List(Of Stmt) From {ParseOne(toks, i)}
            While i < toks.Count AndAlso toks(i).IsOp(";") : i += 1 : End While
            If i < toks.Count AndAlso toks(i).IsWord("ELSE") Then
                i += 1
                s.ElseBody = New List(Of Stmt) From {ParseOne(toks, i)}
            End If
            Return s
        End If
        Return New Stmt With {.Toks = TakeStatement(toks, i, False)}
    End Function

    Private Function TakeStatement(toks As List(Of Tok), ByRef i As Integer, isCondition As Boolean) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim d = 0, cases = 0
        While i < toks.Count
            Dim t = toks(i)
            If d = 0 AndAlso r.Count > 0 OrElse (d = 0 AndAlso isCondition) Then
                If t.IsOp(";") Then Exit While
                If t.IsWord("END") AndAlso cases = 0 Then Exit While
                If t.IsWord("ELSE") AndAlso cases = 0 Then Exit While
                If (r.Count > 0 OrElse isCondition) AndAlso StartsNew(toks, i, r, isCondition) Then Exit While
            End If
            If t.IsOp("(") Then d += 1
            If t.IsOp(")") Then d -= 1
            If t.IsWord("CASE") Then cases += 1
            If t.IsWord("END") AndAlso cases > 0 Then cases -= 1
            r.Add(t)
            i += 1
        End While
        Return r
    End Function

    Private Function StartsNew(toks As List(Of Tok), j As Integer, cur As List(Of Tok), isCondition As Boolean) As Boolean
        Dim t = toks(j)
        If t.Kind <> TK.Word Then Return False
        Dim prev = If(j > 0, toks(j - 1), Nothing)
        Dim first = If(cur.Count > 0, cur(0), Nothing)
        Select Case t.Upper()
            Case "SELECT"
                If isCondition Then Return True
                If prev IsNot Nothing AndAlso prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return False
                If first.IsWord("INSERT") AndAlso Not cur.Any(Function(x) x.IsWord("VALUES", "SELECT")) Then Return False
                Return True
            Case "SET"
                If first IsNot Nothing AndAlso first.IsWord("UPDATE") AndAlso Not cur.Skip(1).Any(Function(x) x.IsWord("SET")) Then Return False
                If first IsNot Nothing AndAlso first.IsWord("ALTER") Then Return False
                Return True
            Case "INSERT", "UPDATE", "DELETE"
                Return Not (prev IsNot Nothing AndAlso prev.IsWord("ON"))
            Case "ALTER", "DROP" ' ALTER TABLE t ALTER COLUMN / DROP COLUMN stays one statement
                Return Not (first IsNot Nothing AndAlso first.IsWord("ALTER") AndAlso j + 1 < toks.Count AndAlso toks(j + 1).IsWord("COLUMN", "CONSTRAINT"))
            Case "ROLLBACK", "COMMIT"
                Return Not (prev IsNot Nothing AndAlso prev.IsWord("WITH"))
            Case "DECLARE", "USE", "BACKUP", "RESTORE", "CREATE", "BEGIN", "IF", "EXEC", "EXECUTE", "TRUNCATE", "PRINT", "RETURN", "WHILE", "GO"
                Return True
        End Select
        Return False
    End Function

    ' ---- translation ----

    ''' <summary>Translates one statement (or expression) to SQLite.</summary>
    Function Translate(toks As IList(Of Tok)) As Translated
        Dim a As New List(Of Tok)(toks)
        Restructure(a)
        Dim res As New Translated
        Dim o As New List(Of Tok)
        Dim depth = 0
        ' pending TOP: depth of its SELECT, the limit, and where that SELECT starts in the output
        Dim limits As New List(Of Tuple(Of Integer, List(Of Tok), Integer, Boolean))
        Dim flush = Sub(atDepth As Integer, beforeUnion As Boolean)
                        For q = limits.Count - 1 To 0 Step -1
                            If limits(q).Item1 >= atDepth Then
                                ' SQLite takes LIMIT only after the last part of a UNION: a TOP on one part becomes a subquery
                                Dim wrap = beforeUnion OrElse limits(q).Item4
                                If wrap Then o.InsertRange(limits(q).Item3, {New Tok(TK.Word, "SELECT"), New Tok(TK.Op, "*"), New Tok(TK.Word, "FROM"), New Tok(TK.Op, "(")})
                                o.Add(New Tok(TK.Word, "LIMIT"))
                                o.AddRange(limits(q).Item2)
                                If wrap Then o.Add(New Tok(TK.Op, ")"))
                                limits.RemoveAt(q)
                            End If
                        Next
                    End Sub
        Dim k = 0
        While k < a.Count
            Dim t = a(k)
            Dim nxt = If(k + 1 < a.Count, a(k + 1), Nothing)
            Dim isCall = nxt IsNot Nothing AndAlso nxt.IsOp("(")
            ' dbo. and database.dbo. qualifiers
            If t.IsName AndAlso t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") Then
                If o.Count >= 2 AndAlso o(o.Count - 1).IsOp(".") AndAlso o(o.Count - 2).IsName Then o.RemoveRange(o.Count - 2, 2)
                k += 2 : Continue While
            End If
            If t.IsOp(".") AndAlso nxt IsNot Nothing AndAlso nxt.IsOp(".") Then k += 1 : Continue While
            Select Case t.Kind
                Case TK.Op
                    If t.Text = "(" Then depth += 1
                    If t.Text = ")" Then flush(depth, False) : depth -= 1
                    If t.Text = "+" AndAlso ((o.Count > 0 AndAlso o(o.Count - 1).Kind = TK.Str) OrElse (nxt IsNot Nothing AndAlso nxt.Kind = TK.Str)) Then
                        t = New Tok(TK.Op, "||")
                    End If
                Case TK.Var
                    Select Case t.Text.ToUpperInvariant()
                        Case "@@IDENTITY" : t = New Tok(TK.Word, "last_insert_rowid()")
                        Case "@@ROWCOUNT" : t = New Tok(TK.Var, "@__rowcount") : res.Vars.Add(t.Text)
                        Case "@@TRANCOUNT" : t = New Tok(TK.Var, "@__trancount") : res.Vars.Add(t.Text)
                        Case "@@VERSION" : t = New Tok(TK.Str, Engine.VersionText)
                        Case "@@SPID" : t = New Tok(TK.Num, "51")
                        Case "@@ERROR", "@@FETCH_STATUS" : t = New Tok(TK.Num, "0")
                        Case Else
                            res.Vars.Add(t.Text.ToLowerInvariant())
                            If (o.Count > 0 AndAlso Compares(o(o.Count - 1))) OrElse (nxt IsNot Nothing AndAlso Compares(nxt)) Then res.Compared.Add(t)
                    End Select
                Case TK.Num
                    ' A number compared with text converts the text to a number first, as SQL Server does.
                    If Not t.Text.StartsWith("X'") AndAlso ((o.Count > 0 AndAlso Compares(o(o.Count - 1))) OrElse (nxt IsNot Nothing AndAlso Compares(nxt))) Then
                        o.AddRange({New Tok(TK.Word, "CAST"), New Tok(TK.Op, "("), t, New Tok(TK.Word, "AS"), New Tok(TK.Word, "NUMERIC")})
                        t = New Tok(TK.Op, ")")
                    End If
                Case TK.Str
                    Dim dt As DateTime
                    If t.Text.Length >= 8 AndAlso t.Text.Length <= 10 AndAlso t.Text.Contains("/"c) AndAlso Conv.TryDate(t.Text, dt) Then t = New Tok(TK.Str, Conv.Canon(dt))
                Case TK.Word
                    Select Case t.Upper()
                        Case "SELECT"
                            Dim at = o.Count
                            o.Add(t)
                            Dim j = k + 1
                            If j < a.Count AndAlso a(j).IsWord("DISTINCT", "ALL") Then o.Add(a(j)) : j += 1
                            If j < a.Count AndAlso a(j).IsWord("TOP") Then
                                Dim n As List(Of Tok)
                                If a(j + 1).IsOp("(") Then
                                    Dim close = MatchParen(a, j + 1)
                                    n = a.GetRange(j + 1, close - j) : j = close + 1
                                Else
                                    n = New List(Of Tok) From {a(j + 1)} : j += 2
                                End If
                                For Each v In n.Where(Function(x) x.Kind = TK.Var) : res.Vars.Add(v.Text.ToLowerInvariant()) : Next
                                If j < a.Count AndAlso a(j).IsWord("PERCENT") Then j += 1
                                If j + 1 < a.Count AndAlso a(j).IsWord("WITH") AndAlso a(j + 1).IsWord("TIES") Then j += 2
                                limits.Add(Tuple.Create(depth, n, at, at > 0 AndAlso o(at - 1).IsWord("UNION", "ALL", "EXCEPT", "INTERSECT")))
                            End If
                            k = j : Continue While
                        Case "UNION", "EXCEPT", "INTERSECT" : flush(depth, True)
                        Case "ISNULL" : If isCall Then t = New Tok(TK.Word, "ifnull")
                        Case "NULL"
                            ' A condition comparing with the literal NULL means IS [NOT] NULL, as SQL Server takes it from clients that set ANSI_NULLS OFF.
                            If o.Count > 1 AndAlso {"=", "<>", "!="}.Any(Function(x) o(o.Count - 1).IsOp(x)) AndAlso InCondition(o, o.Count - 2) Then
                                o(o.Count - 1) = New Tok(TK.Word, If(o(o.Count - 1).Text = "=", "IS", "IS NOT"))
                            End If
                        Case "SUBSTRING" : If isCall Then t = New Tok(TK.Word, "substr")
                        Case "LEFT", "RIGHT" : If isCall Then t = New Tok(TK.Word, "sql" & t.Text.ToLowerInvariant())
                        Case "SCOPE_IDENTITY" : If isCall Then t = New Tok(TK.Word, "last_insert_rowid")
                        Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP"
                            If isCall Then k += 2
                            t = New Tok(TK.Word, "strftime('%Y-%m-%d %H:%M:%f','now','localtime')")
                        Case "GETUTCDATE", "SYSUTCDATETIME"
                            If isCall Then k += 2
                            t = New Tok(TK.Word, "strftime('%Y-%m-%d %H:%M:%f','now')")
                        Case "COLLATE"
                            k += 2 : Continue While
                        Case "WITH"
                            If isCall AndAlso k + 2 < a.Count AndAlso a(k + 2).Kind = TK.Word AndAlso Hints.Contains(a(k + 2).Upper()) Then
                                k = MatchParen(a, k + 1) + 1 : Continue While
                            End If
                    End Select
            End Select
            If t.IsOp("(") AndAlso nxt IsNot Nothing AndAlso nxt.Kind = TK.Word AndAlso Hints.Contains(nxt.Upper()) AndAlso o.Count > 0 AndAlso o(o.Count - 1).IsName Then
                depth -= 1
                k = MatchParen(a, k) + 1 : Continue While
            End If
            o.Add(t)
            k += 1
        End While
        flush(0, False)
        res.Toks = o
        res.Sql = Render(o)
        Return res
    End Function

    Private ReadOnly Conditions As String() = {"WHERE", "ON", "AND", "OR", "NOT", "HAVING", "WHEN"}

    ''' <summary>Whether the operand ending at index j stands in a condition (after WHERE, ON, AND, OR, NOT, HAVING, WHEN or a parenthesis), not in an assignment (SET, a list, DECLARE, EXEC).</summary>
    Private Function InCondition(o As List(Of Tok), j As Integer) As Boolean
        If o(j).IsOp(")") Then
            Dim d = 0
            Do
                If o(j).IsOp(")") Then d += 1
                If o(j).IsOp("(") Then d -= 1
                j -= 1
            Loop While d > 0 AndAlso j >= 0
            If j >= 0 AndAlso o(j).Kind = TK.Word AndAlso Not o(j).IsWord(Conditions) Then j -= 1
        Else
            While j >= 2 AndAlso o(j - 1).IsOp(".") : j -= 2 : End While
            j -= 1
        End If
        Return j < 0 OrElse o(j).IsOp("(") OrElse o(j).IsWord(Conditions)
    End Function

    Private Function Compares(t As Tok) As Boolean
        Return t.Kind = TK.Op AndAlso {"=", "<", ">", "<=", ">=", "<>", "!=", "!<", "!>"}.Contains(t.Text)
    End Function

    ''' <summary>CONVERT(type, x[, style]) and CAST(x AS type) become sqlconvert('type', x[, style]); date parts become text.</summary>
    Private Sub Restructure(a As List(Of Tok))
        Dim k = 0
        While k < a.Count - 1
            Dim t = a(k)
            If t.Kind = TK.Word AndAlso a(k + 1).IsOp("(") Then
                Select Case t.Upper()
                    Case "CONVERT", "TRY_CONVERT"
                        Dim close = MatchParen(a, k + 1)
                        Dim parts = SplitTop(a, k + 2, close)
                        If parts.Count >= 2 Then
                            Dim n = parts(0).Count
                            Dim typ = TypeText(a, k + 2, k + 2 + n)
                            a.RemoveRange(k + 2, n)
                            a.Insert(k + 2, New Tok(TK.Str, typ))
                            a(k) = New Tok(TK.Word, "sqlconvert")
                        End If
                    Case "CAST", "TRY_CAST"
                        Dim close = MatchParen(a, k + 1)
                        Dim asAt = -1, d = 0
                        For q = k + 2 To close - 1
                            If a(q).IsOp("(") Then d += 1
                            If a(q).IsOp(")") Then d -= 1
                            If d = 0 AndAlso a(q).IsWord("AS") Then asAt = q
                        Next
                        If asAt > 0 Then
                            Dim typ = TypeText(a, asAt + 1, close)
                            a.RemoveRange(asAt, close - asAt)
                            a.InsertRange(k + 2, {New Tok(TK.Str, typ), New Tok(TK.Op, ",")})
                            a(k) = New Tok(TK.Word, "sqlconvert")
                        End If
                    Case "DATEPART", "DATEADD", "DATEDIFF", "DATENAME"
                        If k + 2 < a.Count AndAlso a(k + 2).Kind = TK.Word Then a(k + 2) = New Tok(TK.Str, a(k + 2).Text)
                End Select
            End If
            k += 1
        End While
    End Sub

    ''' <summary>Per select-list item of the outermost SELECT of translated tokens: a type hint (or Nothing) and whether SQL Server leaves it unnamed.</summary>
    Function SelectItems(o As List(Of Tok)) As List(Of List(Of Tok))
        Dim s = o.FindIndex(Function(x) x.IsWord("SELECT"))
        If s < 0 Then Return Nothing
        While s + 5 < o.Count AndAlso o(s + 1).IsOp("*") AndAlso o(s + 2).IsWord("FROM") AndAlso o(s + 3).IsOp("(") AndAlso o(s + 4).IsWord("SELECT")
            s += 4
        End While
        Dim d = 0, e = s + 1
        If e < o.Count AndAlso o(e).IsWord("DISTINCT", "ALL") Then e += 1
        Dim st = e
        While e < o.Count
            If o(e).IsOp("(") Then d += 1
            If o(e).IsOp(")") Then d -= 1
            If d = 0 AndAlso o(e).IsWord("FROM", "UNION", "EXCEPT", "INTERSECT", "WHERE", "ORDER", "GROUP", "LIMIT", "INTO") Then Exit While
            e += 1
        End While
        Return SplitTop(o, st, e)
    End Function

    ' ---- DDL ----

    Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ''' <summary>Last name of a possibly qualified object name starting at index i; i moves past it.</summary>
    Function ObjectName(a As IList(Of Tok), ByRef i As Integer) As String
        Dim name = a(i).Text
        i += 1
        While i + 1 < a.Count AndAlso a(i).IsOp(".")
            If a(i + 1).IsOp(".") Then i += 1 : Continue While
            name = a(i + 1).Text
            i += 2
        End While
        Return name
    End Function

    ''' <summary>CREATE TABLE in SQLite: identity becomes INTEGER PRIMARY KEY AUTOINCREMENT, text and dates get SQL Server's comparison rules.</summary>
    Function CreateTable(a As List(Of Tok)) As String
        Dim i = 2
        Dim name = ObjectName(a, i)
        If Not a(i).IsOp("(") Then Throw New SqlError("Incorrect syntax in CREATE TABLE " & name, 102)
        Dim close = MatchParen(a, i)
        Dim defs As New List(Of String)
        For Each p In SplitTop(a, i + 1, close)
            If p.Count = 0 OrElse p(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then Continue For
            defs.Add(ColumnDef(p))
        Next
        Return "CREATE TABLE " & Quote(name) & " (" & String.Join(", ", defs) & ")"
    End Function

    Function ColumnDef(p As List(Of Tok)) As String
        Dim name = p(0).Text
        Dim j = 1
        If j < p.Count AndAlso p(j).IsWord("AS") Then Throw New SqlError("Computed column " & name & " is not supported by the SQL Server stand-in.", 8016)
        Dim typStart = j
        j += 1
        If j < p.Count AndAlso p(j).IsOp("(") Then j = MatchParen(p, j) + 1
        Dim typ = TypeText(p, typStart, j)
        Dim identity = False, notNull = False
        Dim def As String = Nothing
        While j < p.Count
            Dim t = p(j)
            If t.IsWord("IDENTITY") Then
                identity = True
                If j + 1 < p.Count AndAlso p(j + 1).IsOp("(") Then j = MatchParen(p, j + 1)
            ElseIf t.IsWord("NOT") AndAlso j + 1 < p.Count AndAlso p(j + 1).IsWord("NULL") Then
                notNull = True : j += 1
            ElseIf t.IsWord("DEFAULT") Then
                If p(j + 1).IsOp("(") Then
                    Dim e = MatchParen(p, j + 1)
                    def = "(" & Translate(p.GetRange(j + 1, e - j)).Sql & ")"
                    j = e
                Else
                    Dim e = j + 1
                    If p(e).IsOp("-") Then e += 1
                    def = "(" & Translate(p.GetRange(j + 1, e - j)).Sql & ")"
                    j = e
                End If
            ElseIf t.IsWord("CONSTRAINT", "COLLATE") Then
                j += 1
            End If
            j += 1
        End While
        If identity Then Return Quote(name) & " INTEGER PRIMARY KEY AUTOINCREMENT"
        typ = System.Text.RegularExpressions.Regex.Replace(typ, "\(\s*max\s*\)", "(2147483647)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Dim c = ColInfo.FromTypeName(typ)
        Dim coll = ""
        If c IsNot Nothing Then
            If c.Kind = SqlKind.NVarChar Then coll = " COLLATE SQLTEXT"
            If c.Kind = SqlKind.Date Then coll = " COLLATE SQLDATE"
            If c.Kind = SqlKind.DateTime Then coll = " COLLATE SQLDATETIME"
        End If
        Return Quote(name) & " " & typ & If(notNull, " NOT NULL", "") & If(def Is Nothing, "", " DEFAULT " & def) & coll
    End Function
End Module
