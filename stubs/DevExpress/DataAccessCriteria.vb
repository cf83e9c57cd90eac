' Stand-in for DevExpress criteria strings (not available here): a small parser for the filter and
' expression strings the designers hold ([Field], ?Param, Iif, Sum …), read as T-SQL or evaluated on rows.
Imports System.Globalization
Imports System.Text

Namespace DevExpress.DataAccess.Native

    ''' <summary>
    ''' Parses criteria strings into CriteriaNode trees and then either renders a tree as T-SQL text
    ''' or evaluates it against an ICriteriaContext. Parse tokenizes the string with Advance and
    ''' builds the tree by recursive descent, binding loosest to tightest as Or, And, Not,
    ''' comparison, additive, multiplicative, unary minus and then primary. Each parsed string is
    ''' cached under a lock, so repeated calls with the same text return the same node instance,
    ''' shared by every caller. ToSql leaves field and parameter naming to the two callbacks it is
    ''' given. Evaluate treats DBNull as Nothing, passes aggregate functions to the context, and
    ''' coerces values through the shared Str, Truth, ToDec and Compare helpers.
    ''' </summary>
    Public Class CriteriaNode
        Public Kind As String   ' lit, field, param, un, bin, fn, isnull, between, in
        Public Op As String
        Public Value As Object
        Public Args As New List(Of CriteriaNode)
    End Class

    ''' <summary>Context an expression is evaluated in.</summary>
    Public Interface ICriteriaContext
        Function GetField(name As String) As Object
        Function GetParameter(name As String) As Object
        Function Aggregate(func As String, arg As CriteriaNode) As Object
    End Interface

    Public NotInheritable Class Criteria
        Private ReadOnly _s As String
        Private _p As Integer
        Private _tok As String, _kind As Char ' n number, s string, d date, f field, p param, i ident, o op, e end

        Private Sub New(s As String)
            _s = If(s, "")
            Advance()
        End Sub

        Private Shared ReadOnly _cache As New Dictionary(Of String, CriteriaNode)

        Public Shared Function Parse(s As String) As CriteriaNode
            If String.IsNullOrWhiteSpace(s) Then Return Nothing
            SyncLock _cache
                Dim n As CriteriaNode = Nothing
                If _cache.TryGetValue(s, n) Then Return n
                Dim c As New Criteria(s)
                n = c.ParseOr()
                If c._kind <> "e"c Then Throw New FormatException("Unexpected '" & c._tok & "' in " & s)
                _cache(s) = n
                Return n
            End SyncLock
        End Function

        Private Sub Advance()
            While _p < _s.Length AndAlso Char.IsWhiteSpace(_s(_p)) : _p += 1 : End While
            If _p >= _s.Length Then _kind = "e"c : _tok = "" : Return
            Dim ch = _s(_p), st = _p
            If ch = "["c Then
                Dim e = _s.IndexOf("]"c, _p)
                _tok = _s.Substring(_p + 1, e - _p - 1) : _p = e + 1 : _kind = "f"c
            ElseIf ch = "'"c Then
                Dim sb As New StringBuilder : _p += 1
                While _p < _s.Length
                    If _s(_p) = "'"c Then
                        If _p + 1 < _s.Length AndAlso _s(_p + 1) = "'"c Then sb.Append("'"c) : _p += 2 : Continue While
                        Exit While
                    End If
                    sb.Append(_s(_p)) : _p += 1
                End While
                _p += 1 : _tok = sb.ToString : _kind = "s"c
            ElseIf ch = "#"c Then
                Dim e = _s.IndexOf("#"c, _p + 1)
                _tok = _s.Substring(_p + 1, e - _p - 1) : _p = e + 1 : _kind = "d"c
            ElseIf Char.IsDigit(ch) OrElse (ch = "."c AndAlso _p + 1 < _s.Length AndAlso Char.IsDigit(_s(_p + 1))) Then
                While _p < _s.Length AndAlso (Char.IsDigit(_s(_p)) OrElse _s(_p) = "."c) : _p += 1 : End While
                _tok = _s.Substring(st, _p - st) : _kind = "n"c
                While _p < _s.Length AndAlso "mMdDfFlLuU".IndexOf(_s(_p)) >= 0 : _p += 1 : End While
            ElseIf ch = "?"c OrElse Char.IsLetter(ch) OrElse ch = "_"c OrElse ch = "@"c Then
                _p += 1
                While _p < _s.Length AndAlso (Char.IsLetterOrDigit(_s(_p)) OrElse _s(_p) = "_"c) : _p += 1 : End While
                _tok = _s.Substring(st, _p - st)
                If ch = "?"c OrElse ch = "@"c Then _tok = _tok.Substring(1) : _kind = "p"c Else _kind = "i"c
            Else
                Dim two = If(_p + 1 < _s.Length, _s.Substring(_p, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "==" OrElse two = "!=" OrElse two = "&&" OrElse two = "||" Then
                    _tok = two : _p += 2
                Else
                    _tok = ch.ToString : _p += 1
                End If
                _kind = "o"c
            End If
        End Sub

        Private Function IsWord(w As String) As Boolean
            Return _kind = "i"c AndAlso String.Equals(_tok, w, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Sub Expect(t As String)
            If _tok <> t Then Throw New FormatException("Expected '" & t & "' in " & _s)
            Advance()
        End Sub

        Private Shared Function Bin(op As String, a As CriteriaNode, b As CriteriaNode) As CriteriaNode
            Dim n As New CriteriaNode With {.Kind = "bin", .Op = op}
            n.Args.Add(a) : n.Args.Add(b)
            Return n
        End Function

        Private Function ParseOr() As CriteriaNode
            Dim l = ParseAnd()
            While IsWord("Or") OrElse _tok = "||"
                Advance() : l = Bin("or", l, ParseAnd())
            End While
            Return l
        End Function

        Private Function ParseAnd() As CriteriaNode
            Dim l = ParseNot()
            While IsWord("And") OrElse _tok = "&&"
                Advance() : l = Bin("and", l, ParseNot())
            End While
            Return l
        End Function

        Private Function ParseNot() As CriteriaNode
            If IsWord("Not") OrElse (_kind = "o"c AndAlso _tok = "!") Then
                Advance()
                Dim n As New CriteriaNode With {.Kind = "un", .Op = "not"}
                n.Args.Add(ParseNot())
                Return n
            End If
            Return ParseCmp()
        End Function

        Private Function ParseCmp() As CriteriaNode
            Dim l = ParseAdd()
            If _kind = "o"c AndAlso {"=", "==", "<>", "!=", "<", ">", "<=", ">="}.Contains(_tok) Then
                Dim op = _tok
                If op = "==" Then op = "="
                If op = "!=" Then op = "<>"
                Advance()
                Return Bin(op, l, ParseAdd())
            End If
            If IsWord("Is") Then
                Advance()
                Dim neg = IsWord("Not")
                If neg Then Advance()
                If Not IsWord("Null") Then Throw New FormatException("Expected Null in " & _s)
                Advance()
                Dim n As New CriteriaNode With {.Kind = "isnull"}
                n.Args.Add(l)
                If Not neg Then Return n
                Dim nn As New CriteriaNode With {.Kind = "un", .Op = "not"}
                nn.Args.Add(n)
                Return nn
            End If
            If IsWord("Between") OrElse IsWord("In") Then
                Dim n As New CriteriaNode With {.Kind = If(IsWord("In"), "in", "between")}
                n.Args.Add(l) : Advance() : Expect("(")
                n.Args.Add(ParseOr())
                While _tok = "," : Advance() : n.Args.Add(ParseOr()) : End While
                Expect(")")
                Return n
            End If
            If IsWord("Like") Then Advance() : Return Bin("like", l, ParseAdd())
            Return l
        End Function

        Private Function ParseAdd() As CriteriaNode
            Dim l = ParseMul()
            While _kind = "o"c AndAlso (_tok = "+" OrElse _tok = "-")
                Dim op = _tok : Advance() : l = Bin(op, l, ParseMul())
            End While
            Return l
        End Function

        Private Function ParseMul() As CriteriaNode
            Dim l = ParseUnary()
            While _kind = "o"c AndAlso (_tok = "*" OrElse _tok = "/" OrElse _tok = "%")
                Dim op = _tok : Advance() : l = Bin(op, l, ParseUnary())
            End While
            Return l
        End Function

        Private Function ParseUnary() As CriteriaNode
            If _kind = "o"c AndAlso _tok = "-" Then
                Advance()
                Dim n As New CriteriaNode With {.Kind = "un", .Op = "-"}
                n.Args.Add(ParseUnary())
                Return n
            End If
            Return ParsePrimary()
        End Function

        Private Function ParsePrimary() As CriteriaNode
            Dim t = _tok
            Select Case _kind
                Case "n"c
                    Advance()
                    If t.Contains(".") Then Return New CriteriaNode With {.Kind = "lit", .Value = Decimal.Parse(t, CultureInfo.InvariantCulture)}
                    Dim l As Long = Long.Parse(t, CultureInfo.InvariantCulture)
                    Return New CriteriaNode With {.Kind = "lit", .Value = If(l <= Integer.MaxValue, CObj(CInt(l)), CObj(l))}
                Case "s"c : Advance() : Return New CriteriaNode With {.Kind = "lit", .Value = t}
                Case "d"c : Advance() : Return New CriteriaNode With {.Kind = "lit", .Value = Date.Parse(t, CultureInfo.InvariantCulture)}
                Case "f"c : Advance() : Return New CriteriaNode With {.Kind = "field", .Value = t}
                Case "p"c : Advance() : Return New CriteriaNode With {.Kind = "param", .Value = t}
                Case "i"c
                    Advance()
                    If String.Equals(t, "True", StringComparison.OrdinalIgnoreCase) Then Return New CriteriaNode With {.Kind = "lit", .Value = True}
                    If String.Equals(t, "False", StringComparison.OrdinalIgnoreCase) Then Return New CriteriaNode With {.Kind = "lit", .Value = False}
                    If String.Equals(t, "Null", StringComparison.OrdinalIgnoreCase) Then Return New CriteriaNode With {.Kind = "lit", .Value = Nothing}
                    If _tok = "(" Then
                        Advance()
                        Dim n As New CriteriaNode With {.Kind = "fn", .Op = t.ToLowerInvariant}
                        If _tok <> ")" Then
                            n.Args.Add(ParseOr())
                            While _tok = "," : Advance() : n.Args.Add(ParseOr()) : End While
                        End If
                        Expect(")")
                        Return n
                    End If
                    Return New CriteriaNode With {.Kind = "field", .Value = t}
                Case Else
                    If t = "(" Then
                        Advance()
                        Dim n = ParseOr()
                        Expect(")")
                        Return n
                    End If
            End Select
            Throw New FormatException("Unexpected '" & t & "' in " & _s)
        End Function

        ' ---------- T-SQL ----------

        Public Shared Function ToSql(n As CriteriaNode, field As Func(Of String, String), param As Func(Of String, String)) As String
            If n Is Nothing Then Return ""
            Dim a = Function(i As Integer) ToSql(n.Args(i), field, param)
            Select Case n.Kind
                Case "lit"
                    If n.Value Is Nothing Then Return "NULL"
                    If TypeOf n.Value Is String Then Return "N'" & CStr(n.Value).Replace("'", "''") & "'"
                    If TypeOf n.Value Is Boolean Then Return If(CBool(n.Value), "1", "0")
                    If TypeOf n.Value Is Date Then Return "'" & CDate(n.Value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                    Return Convert.ToString(n.Value, CultureInfo.InvariantCulture)
                Case "field" : Return field(CStr(n.Value))
                Case "param" : Return param(CStr(n.Value))
                Case "un" : Return If(n.Op = "not", "NOT (" & a(0) & ")", "-(" & a(0) & ")")
                Case "isnull" : Return "(" & a(0) & " IS NULL)"
                Case "between" : Return "(" & a(0) & " BETWEEN " & a(1) & " AND " & a(2) & ")"
                Case "in" : Return "(" & a(0) & " IN (" & String.Join(", ", n.Args.Skip(1).Select(Function(x) ToSql(x, field, param))) & "))"
                Case "bin"
                    Select Case n.Op
                        Case "and", "or" : Return "(" & a(0) & " " & n.Op.ToUpperInvariant & " " & a(1) & ")"
                        Case "like" : Return "(" & a(0) & " LIKE " & a(1) & ")"
                        Case "+"
                            If IsText(n.Args(0)) OrElse IsText(n.Args(1)) Then Return "(CAST(" & a(0) & " AS NVARCHAR(MAX)) + CAST(" & a(1) & " AS NVARCHAR(MAX)))"
                            Return "(" & a(0) & " + " & a(1) & ")"
                        Case Else : Return "(" & a(0) & " " & n.Op & " " & a(1) & ")"
                    End Select
                Case "fn"
                    Dim all = String.Join(", ", n.Args.Select(Function(x) ToSql(x, field, param)))
                    Select Case n.Op
                        Case "iif" : Return "(CASE WHEN " & a(0) & " THEN " & a(1) & " ELSE " & a(2) & " END)"
                        Case "isnull" : If n.Args.Count = 1 Then Return "(" & a(0) & " IS NULL)" Else Return "ISNULL(" & all & ")"
                        Case "isnullorempty" : Return "(" & a(0) & " IS NULL OR " & a(0) & " = N'')"
                        Case "startswith" : Return "(" & a(0) & " LIKE " & a(1) & " + N'%')"
                        Case "endswith" : Return "(" & a(0) & " LIKE N'%' + " & a(1) & ")"
                        Case "contains" : Return "(" & a(0) & " LIKE N'%' + " & a(1) & " + N'%')"
                        Case "toint" : Return "CAST(" & a(0) & " AS INT)"
                        Case "tolong" : Return "CAST(" & a(0) & " AS BIGINT)"
                        Case "todecimal", "todouble", "tofloat" : Return "CAST(" & a(0) & " AS DECIMAL(18, 4))"
                        Case "tostr" : Return "CAST(" & a(0) & " AS NVARCHAR(MAX))"
                        Case "replace" : Return "REPLACE(" & all & ")"
                        Case "upper" : Return "UPPER(" & all & ")"
                        Case "lower" : Return "LOWER(" & all & ")"
                        Case "len" : Return "LEN(" & all & ")"
                        Case "trim" : Return "LTRIM(RTRIM(" & all & "))"
                        Case "round" : Return "ROUND(" & a(0) & ", " & If(n.Args.Count > 1, a(1), "0") & ")"
                        Case "abs" : Return "ABS(" & all & ")"
                        Case "concat" : Return "(" & String.Join(" + ", n.Args.Select(Function(x) "CAST(" & ToSql(x, field, param) & " AS NVARCHAR(MAX))")) & ")"
                        Case "substring" : Return "SUBSTRING(" & a(0) & ", (" & a(1) & ") + 1, " & If(n.Args.Count > 2, a(2), "4000") & ")"
                        Case "now" : Return "GETDATE()"
                        Case "today" : Return "CAST(GETDATE() AS DATE)"
                        Case "getyear" : Return "YEAR(" & a(0) & ")"
                        Case "getmonth" : Return "MONTH(" & a(0) & ")"
                        Case "getday" : Return "DAY(" & a(0) & ")"
                        Case "getdate" : Return "CAST(" & a(0) & " AS DATE)"
                        Case "sum", "count", "min", "max", "avg" : Return n.Op.ToUpperInvariant & "(" & If(n.Args.Count = 0, "*", all) & ")"
                        Case Else : Return n.Op.ToUpperInvariant & "(" & all & ")"
                    End Select
            End Select
            Return ""
        End Function

        Private Shared Function IsText(n As CriteriaNode) As Boolean
            If n.Kind = "lit" Then Return TypeOf n.Value Is String
            If n.Kind = "fn" Then Return n.Op = "tostr" OrElse n.Op = "replace" OrElse n.Op = "concat" OrElse n.Op = "upper" OrElse n.Op = "lower"
            If n.Kind = "bin" AndAlso n.Op = "+" Then Return IsText(n.Args(0)) OrElse IsText(n.Args(1))
            Return False
        End Function

        ' ---------- evaluation ----------

        Public Shared Function Evaluate(n As CriteriaNode, ctx As ICriteriaContext) As Object
            If n Is Nothing Then Return Nothing
            Dim a = Function(i As Integer) Evaluate(n.Args(i), ctx)
            Select Case n.Kind
                Case "lit" : Return n.Value
                Case "field" : Return Norm(ctx.GetField(CStr(n.Value)))
                Case "param" : Return Norm(ctx.GetParameter(CStr(n.Value)))
                Case "un"
                    Dim v = a(0)
                    If n.Op = "not" Then Return Not Truth(v)
                    If v Is Nothing Then Return Nothing
                    Return -ToDec(v)
                Case "isnull" : Return a(0) Is Nothing
                Case "between"
                    Dim v = a(0)
                    Return Compare(v, a(1)) >= 0 AndAlso Compare(v, a(2)) <= 0
                Case "in"
                    Dim v = a(0)
                    For i = 1 To n.Args.Count - 1
                        If Compare(v, a(i)) = 0 Then Return True
                    Next
                    Return False
                Case "bin"
                    If n.Op = "and" Then Return Truth(a(0)) AndAlso Truth(a(1))
                    If n.Op = "or" Then Return Truth(a(0)) OrElse Truth(a(1))
                    Dim x = a(0), y = a(1)
                    Select Case n.Op
                        Case "=" : Return Compare(x, y) = 0
                        Case "<>" : Return Compare(x, y) <> 0
                        Case "<" : Return x IsNot Nothing AndAlso y IsNot Nothing AndAlso Compare(x, y) < 0
                        Case ">" : Return x IsNot Nothing AndAlso y IsNot Nothing AndAlso Compare(x, y) > 0
                        Case "<=" : Return x IsNot Nothing AndAlso y IsNot Nothing AndAlso Compare(x, y) <= 0
                        Case ">=" : Return x IsNot Nothing AndAlso y IsNot Nothing AndAlso Compare(x, y) >= 0
                        Case "like"
                            Dim pat = "^" & Text.RegularExpressions.Regex.Escape(Str(y)).Replace("%", ".*").Replace("_", ".") & "$"
                            Return Text.RegularExpressions.Regex.IsMatch(Str(x), pat, Text.RegularExpressions.RegexOptions.IgnoreCase)
                        Case "+"
                            If TypeOf x Is String OrElse TypeOf y Is String Then Return Str(x) & Str(y)
                            If x Is Nothing OrElse y Is Nothing Then Return Nothing
                            If TypeOf x Is Date AndAlso TypeOf y Is TimeSpan Then Return CDate(x).Add(CType(y, TimeSpan))
                            Return ToDec(x) + ToDec(y)
                        Case Else
                            If x Is Nothing OrElse y Is Nothing Then Return Nothing
                            If TypeOf x Is Date AndAlso TypeOf y Is Date AndAlso n.Op = "-" Then Return CDate(x) - CDate(y)
                            Dim dx = ToDec(x), dy = ToDec(y)
                            Select Case n.Op
                                Case "-" : Return dx - dy
                                Case "*" : Return dx * dy
                                Case "/" : Return If(dy = 0D, CObj(Nothing), dx / dy)
                                Case "%" : Return If(dy = 0D, CObj(Nothing), dx Mod dy)
                            End Select
                    End Select
                Case "fn"
                    Select Case n.Op
                        Case "sum", "count", "min", "max", "avg"
                            Return ctx.Aggregate(n.Op, If(n.Args.Count > 0, n.Args(0), Nothing))
                        Case "iif"
                            For i = 0 To n.Args.Count - 2 Step 2
                                If Truth(a(i)) Then Return a(i + 1)
                            Next
                            Return a(n.Args.Count - 1)
                        Case "isnull"
                            If n.Args.Count = 1 Then Return a(0) Is Nothing
                            Dim v = a(0)
                            Return If(v, a(1))
                        Case "isnullorempty" : Return Str(a(0)) = ""
                        Case "startswith" : Return Str(a(0)).StartsWith(Str(a(1)), StringComparison.OrdinalIgnoreCase)
                        Case "endswith" : Return Str(a(0)).EndsWith(Str(a(1)), StringComparison.OrdinalIgnoreCase)
                        Case "contains" : Return Str(a(0)).IndexOf(Str(a(1)), StringComparison.OrdinalIgnoreCase) >= 0
                        Case "toint", "tolong"
                            Dim v = a(0)
                            If v Is Nothing Then Return Nothing
                            Return CLng(Math.Truncate(ToDec(v)))
                        Case "todecimal", "todouble", "tofloat" : Return If(a(0) Is Nothing, Nothing, CObj(ToDec(a(0))))
                        Case "tostr" : Return Str(a(0))
                        Case "replace" : Return Str(a(0)).Replace(Str(a(1)), Str(a(2)))
                        Case "upper" : Return Str(a(0)).ToUpperInvariant
                        Case "lower" : Return Str(a(0)).ToLowerInvariant
                        Case "len" : Return Str(a(0)).Length
                        Case "trim" : Return Str(a(0)).Trim
                        Case "concat" : Return String.Concat(n.Args.Select(Function(x) Str(Evaluate(x, ctx))))
                        Case "substring"
                            Dim s = Str(a(0)), st = CInt(ToDec(a(1)))
                            If st >= s.Length Then Return ""
                            Return If(n.Args.Count > 2, s.Substring(st, Math.Min(CInt(ToDec(a(2))), s.Length - st)), s.Substring(st))
                        Case "round"
                            Dim v = a(0)
                            If v Is Nothing Then Return Nothing
                            Return Math.Round(ToDec(v), If(n.Args.Count > 1, CInt(ToDec(a(1))), 0), MidpointRounding.AwayFromZero)
                        Case "abs" : Return If(a(0) Is Nothing, Nothing, CObj(Math.Abs(ToDec(a(0)))))
                        Case "now" : Return Date.Now
                        Case "today" : Return Date.Today
                        Case "getyear" : Return CDate(a(0)).Year
                        Case "getmonth" : Return CDate(a(0)).Month
                        Case "getday" : Return CDate(a(0)).Day
                        Case "getdate" : Return CDate(a(0)).Date
                        Case "formatstring"
                            Return String.Format(Str(a(0)), n.Args.Skip(1).Select(Function(x) Evaluate(x, ctx)).ToArray)
                    End Select
                    Throw New NotSupportedException("Function " & n.Op)
            End Select
            Return Nothing
        End Function

        Public Shared Function Norm(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Return v
        End Function

        Public Shared Function Str(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Public Shared Function Truth(v As Object) As Boolean
            If v Is Nothing Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If IsNumeric(v) Then Return ToDec(v) <> 0D
            Return Str(v).Length > 0
        End Function

        Public Shared Function ToDec(v As Object) As Decimal
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0D
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            Dim d As Decimal
            If TypeOf v Is String Then
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
                Return 0D
            End If
            Try
                Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
            Catch ex As Exception
                Return 0D
            End Try
        End Function

        Public Shared Function Compare(x As Object, y As Object) As Integer
            x = Norm(x) : y = Norm(y)
            If x Is Nothing AndAlso y Is Nothing Then Return 0
            If x Is Nothing Then Return -1
            If y Is Nothing Then Return 1
            If TypeOf x Is Date OrElse TypeOf y Is Date Then
                Dim dx, dy As Date
                If Date.TryParse(Str(x), dx) AndAlso Date.TryParse(Str(y), dy) Then Return dx.CompareTo(dy)
            End If
            Dim nx = IsNum(x), ny = IsNum(y)
            If (nx OrElse TypeOf x Is Boolean) AndAlso (ny OrElse TypeOf y Is Boolean OrElse IsNumeric(y)) Then Return ToDec(x).CompareTo(ToDec(y))
            If (ny OrElse TypeOf y Is Boolean) AndAlso IsNumeric(x) Then Return ToDec(x).CompareTo(ToDec(y))
            Return String.Compare(Str(x), Str(y), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function IsNum(v As Object) As Boolean
            Return TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse
                TypeOf v Is Single OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function
    End Class
End Namespace
