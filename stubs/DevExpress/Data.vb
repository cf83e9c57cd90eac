' Stand-in for DevExpress.Data (not available here): data enums, event args and a small criteria evaluator.
Namespace DevExpress.Data
    ''' <summary>
    ''' Declares the grid and data enums, the event argument classes and a criteria-language
    ''' evaluator. CriteriaOperator.Parse tokenizes the text in Parser and builds a tree of Literal,
    ''' Field and Op nodes by recursive descent, from OR down to primary terms. Evaluate or Fit then
    ''' walks that tree for each row, asking a caller-supplied getter for each field value; the
    ''' getter returns UnknownField for a name it does not know. Compare, ToBool and IsNull give
    ''' every operator the same rules for nulls and types.
    ''' </summary>
    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Enum SummaryMode
        AllRows = 0
        Selection = 1
        Mixed = 2
    End Enum

    Public Class RowDeletedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle : Me.Row = row
        End Sub
    End Class

    Public Delegate Sub RowDeletedEventHandler(sender As Object, e As RowDeletedEventArgs)

    Public Class UnboundSourceValueNeededEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property PropertyName As String
        Public Property Value As Object
        Public Sub New(rowIndex As Integer, propertyName As String)
            Me.RowIndex = rowIndex : Me.PropertyName = propertyName
        End Sub
    End Class

    Public Class UnboundSourceValuePushedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property Value As Object
        Public Sub New(rowIndex As Integer, propertyName As String, value As Object)
            Me.RowIndex = rowIndex : Me.PropertyName = propertyName : Me.Value = value
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data.Utils
    Public Enum EasingMode
        EaseIn = 0
        EaseOut = 1
        EaseInOut = 2
    End Enum
End Namespace

Namespace DevExpress.Data.Filtering
    ' A filter or expression in the criteria language ("[Qty] > 5 And [Name] Like 'A%'"),
    ' parsed once and evaluated per row through a field getter.
    Public Class CriteriaOperator
        Public Shared ReadOnly UnknownField As New Object
        Private ReadOnly _root As Node

        Private Sub New(root As Node)
            _root = root
        End Sub

        ''' <summary>
        ''' In the library, CriteriaOperator is the abstract base of a tree of public operator
        ''' classes; here it is a single class that holds a private node tree, and Parse takes no
        ''' parameter values.
        ''' </summary>
        Public Shared Function Parse(text As String) As CriteriaOperator
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim p As New Parser(text)
            Dim n = p.ParseExpr()
            p.ExpectEnd()
            Return New CriteriaOperator(n)
        End Function

        ''' <summary>
        ''' The library's CriteriaOperator has no Evaluate or Fit of its own and is evaluated
        ''' through a separate evaluator class; here a Func that returns each field's value, or
        ''' UnknownField, drives the whole evaluation.
        ''' </summary>
        Public Function Evaluate(getter As Func(Of String, Object)) As Object
            Return _root.Eval(getter)
        End Function

        Public Function Fit(getter As Func(Of String, Object)) As Boolean
            Return ToBool(Evaluate(getter))
        End Function

        Friend Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse IsDBNull(v)
        End Function

        Friend Shared Function ToBool(v As Object) As Boolean
            If IsNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Dim b As Boolean
            If Boolean.TryParse(v.ToString(), b) Then Return b
            Dim d As Double
            Return Double.TryParse(v.ToString(), d) AndAlso d <> 0
        End Function

        Private Shared Function IsNumeric(v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
                   TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is SByte OrElse
                   TypeOf v Is UShort OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong
        End Function

        Friend Shared Function Compare(a As Object, b As Object) As Integer
            If IsNull(a) AndAlso IsNull(b) Then Return 0
            If IsNull(a) Then Return -1
            If IsNull(b) Then Return 1
            Dim da, db As Decimal
            If (IsNumeric(a) OrElse IsNumeric(b)) AndAlso Decimal.TryParse(Convert.ToString(a), da) AndAlso Decimal.TryParse(Convert.ToString(b), db) Then
                Return da.CompareTo(db)
            End If
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                Dim ta, tb As Date
                If Date.TryParse(Convert.ToString(a), ta) AndAlso Date.TryParse(Convert.ToString(b), tb) Then Return ta.CompareTo(tb)
            End If
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then Return ToBool(a).CompareTo(ToBool(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function LikeMatch(value As Object, pattern As Object) As Boolean
            If IsNull(value) OrElse IsNull(pattern) Then Return False
            Dim rx = "^" & Text.RegularExpressions.Regex.Escape(pattern.ToString()).Replace("%", ".*").Replace("_", ".") & "$"
            Return Text.RegularExpressions.Regex.IsMatch(value.ToString(), rx, Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
        End Function

        Private MustInherit Class Node
            Public MustOverride Function Eval(g As Func(Of String, Object)) As Object
        End Class

        Private Class Literal
            Inherits Node
            Public Value As Object
            Public Overrides Function Eval(g As Func(Of String, Object)) As Object
                Return Value
            End Function
        End Class

        Private Class Field
            Inherits Node
            Public Name As String
            Public Bare As Boolean
            Public Overrides Function Eval(g As Func(Of String, Object)) As Object
                Dim v = g(Name)
                If v Is UnknownField Then Return If(Bare, CObj(Name), Nothing)
                Return v
            End Function
        End Class

        Private Class Op
            Inherits Node
            Public Name As String
            Public Args As New List(Of Node)

            Public Overrides Function Eval(g As Func(Of String, Object)) As Object
                Select Case Name
                    Case "AND"
                        Return Args.All(Function(a) ToBool(a.Eval(g)))
                    Case "OR"
                        Return Args.Any(Function(a) ToBool(a.Eval(g)))
                    Case "NOT"
                        Return Not ToBool(Args(0).Eval(g))
                End Select
                Dim v = Args.Select(Function(a) a.Eval(g)).ToList()
                Select Case Name
                    Case "=" : Return Not IsNull(v(0)) AndAlso Not IsNull(v(1)) AndAlso Compare(v(0), v(1)) = 0
                    Case "<>" : Return IsNull(v(0)) <> IsNull(v(1)) OrElse (Not IsNull(v(0)) AndAlso Compare(v(0), v(1)) <> 0)
                    Case "<" : Return Not IsNull(v(0)) AndAlso Not IsNull(v(1)) AndAlso Compare(v(0), v(1)) < 0
                    Case ">" : Return Not IsNull(v(0)) AndAlso Not IsNull(v(1)) AndAlso Compare(v(0), v(1)) > 0
                    Case "<=" : Return Not IsNull(v(0)) AndAlso Not IsNull(v(1)) AndAlso Compare(v(0), v(1)) <= 0
                    Case ">=" : Return Not IsNull(v(0)) AndAlso Not IsNull(v(1)) AndAlso Compare(v(0), v(1)) >= 0
                    Case "LIKE" : Return LikeMatch(v(0), v(1))
                    Case "ISNULLOP" : Return IsNull(v(0))
                    Case "IN" : Return v.Skip(1).Any(Function(x) Not IsNull(v(0)) AndAlso Compare(v(0), x) = 0)
                    Case "BETWEEN" : Return Compare(v(0), v(1)) >= 0 AndAlso Compare(v(0), v(2)) <= 0
                    Case "NEG" : Return -Convert.ToDecimal(v(0))
                    Case "+"
                        If IsNull(v(0)) OrElse IsNull(v(1)) Then Return Nothing
                        If TypeOf v(0) Is String OrElse TypeOf v(1) Is String Then Return v(0).ToString() & v(1).ToString()
                        Return Convert.ToDecimal(v(0)) + Convert.ToDecimal(v(1))
                    Case "-", "*", "/", "%"
                        If IsNull(v(0)) OrElse IsNull(v(1)) Then Return Nothing
                        Dim a = Convert.ToDecimal(v(0)), b = Convert.ToDecimal(v(1))
                        Select Case Name
                            Case "-" : Return a - b
                            Case "*" : Return a * b
                            Case "/" : Return If(b = 0, CObj(Nothing), a / b)
                            Case Else : Return If(b = 0, CObj(Nothing), a Mod b)
                        End Select
                    Case "STARTSWITH" : Return Not IsNull(v(0)) AndAlso v(0).ToString().StartsWith(Convert.ToString(v(1)), StringComparison.OrdinalIgnoreCase)
                    Case "ENDSWITH" : Return Not IsNull(v(0)) AndAlso v(0).ToString().EndsWith(Convert.ToString(v(1)), StringComparison.OrdinalIgnoreCase)
                    Case "CONTAINS" : Return Not IsNull(v(0)) AndAlso v(0).ToString().IndexOf(Convert.ToString(v(1)), StringComparison.OrdinalIgnoreCase) >= 0
                    Case "ISNULL" : Return If(v.Count = 1, CObj(IsNull(v(0))), If(IsNull(v(0)), v(1), v(0)))
                    Case "ISNULLOREMPTY" : Return IsNull(v(0)) OrElse v(0).ToString() = ""
                    Case "IIF" : Return If(ToBool(v(0)), v(1), v(2))
                    Case "UPPER" : Return If(IsNull(v(0)), Nothing, v(0).ToString().ToUpper())
                    Case "LOWER" : Return If(IsNull(v(0)), Nothing, v(0).ToString().ToLower())
                    Case "TRIM" : Return If(IsNull(v(0)), Nothing, v(0).ToString().Trim())
                    Case "LEN" : Return If(IsNull(v(0)), 0, v(0).ToString().Length)
                    Case "TOSTR" : Return If(IsNull(v(0)), Nothing, v(0).ToString())
                    Case "REPLACE" : Return If(IsNull(v(0)), Nothing, v(0).ToString().Replace(Convert.ToString(v(1)), Convert.ToString(v(2))))
                    Case "CONCAT" : Return String.Concat(v.Select(Function(x) If(IsNull(x), "", x.ToString())))
                    Case "SUBSTRING" : Return If(IsNull(v(0)), Nothing, If(v.Count > 2, v(0).ToString().Substring(Convert.ToInt32(v(1)), Convert.ToInt32(v(2))), v(0).ToString().Substring(Convert.ToInt32(v(1)))))
                    Case "TOINT", "TOLONG" : Return If(IsNull(v(0)), Nothing, CObj(CLng(Math.Truncate(Convert.ToDecimal(v(0))))))
                    Case "TODECIMAL", "TODOUBLE", "TOFLOAT" : Return If(IsNull(v(0)), Nothing, CObj(Convert.ToDecimal(v(0))))
                    Case "TODAY" : Return Date.Today
                    Case "NOW" : Return Date.Now
                    Case "ABS" : Return Math.Abs(Convert.ToDecimal(v(0)))
                    Case "ROUND" : Return Math.Round(Convert.ToDecimal(v(0)), If(v.Count > 1, Convert.ToInt32(v(1)), 0))
                End Select
                Throw New NotSupportedException("Criteria function " & Name)
            End Function
        End Class

        Private Class Parser
            Private ReadOnly _t As New List(Of String)
            Private _i As Integer

            Public Sub New(s As String)
                Dim i = 0
                Do While i < s.Length
                    Dim c = s(i)
                    If Char.IsWhiteSpace(c) Then
                        i += 1
                    ElseIf c = "["c Then
                        Dim j = s.IndexOf("]"c, i)
                        If j < 0 Then j = s.Length
                        _t.Add("[" & s.Substring(i + 1, j - i - 1)) : i = j + 1
                    ElseIf c = "'"c Then
                        Dim sb As New Text.StringBuilder("'")
                        i += 1
                        Do While i < s.Length
                            If s(i) = "'"c Then
                                If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                    sb.Append("'"c) : i += 2 : Continue Do
                                End If
                                Exit Do
                            End If
                            sb.Append(s(i)) : i += 1
                        Loop
                        _t.Add(sb.ToString()) : i += 1
                    ElseIf c = "#"c Then
                        Dim j = s.IndexOf("#"c, i + 1)
                        _t.Add("#" & s.Substring(i + 1, j - i - 1)) : i = j + 1
                    ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                        Dim j = i
                        Do While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                            j += 1
                        Loop
                        _t.Add("0" & s.Substring(i, j - i))
                        ' A type suffix such as m, d or f is consumed and dropped, so 5m becomes
                        ' an Integer here, whereas the library reads it as a decimal literal; here
                        ' only a dot makes a Decimal.
                        If j < s.Length AndAlso "mMdDfF".IndexOf(s(j)) >= 0 AndAlso (j + 1 = s.Length OrElse Not Char.IsLetterOrDigit(s(j + 1))) Then j += 1
                        i = j
                    ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                        Dim j = i
                        Do While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "."c)
                            j += 1
                        Loop
                        _t.Add("a" & s.Substring(i, j - i)) : i = j
                    Else
                        Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                        If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "==" OrElse two = "&&" OrElse two = "||" Then
                            _t.Add("o" & two) : i += 2
                        Else
                            _t.Add("o" & c) : i += 1
                        End If
                    End If
                Loop
            End Sub

            Private Function Peek() As String
                Return If(_i < _t.Count, _t(_i), "")
            End Function

            Private Function IsWord(w As String) As Boolean
                Return Peek().StartsWith("a") AndAlso Peek().Substring(1).Equals(w, StringComparison.OrdinalIgnoreCase)
            End Function

            Private Function IsOp(o As String) As Boolean
                Return Peek() = "o" & o
            End Function

            Public Sub ExpectEnd()
                If _i < _t.Count Then Throw New FormatException("Unexpected '" & _t(_i).Substring(1) & "' in criteria")
            End Sub

            Private Sub Expect(o As String)
                If Not IsOp(o) Then Throw New FormatException("'" & o & "' expected in criteria")
                _i += 1
            End Sub

            Private Shared Function Make(name As String, ParamArray args() As Node) As Node
                Dim o As New Op With {.Name = name}
                o.Args.AddRange(args)
                Return o
            End Function

            Public Function ParseExpr() As Node
                Dim n = ParseAnd()
                Do While IsWord("or") OrElse IsOp("||")
                    _i += 1
                    n = Make("OR", n, ParseAnd())
                Loop
                Return n
            End Function

            Private Function ParseAnd() As Node
                Dim n = ParseNot()
                Do While IsWord("and") OrElse IsOp("&&")
                    _i += 1
                    n = Make("AND", n, ParseNot())
                Loop
                Return n
            End Function

            Private Function ParseNot() As Node
                If IsWord("not") OrElse IsOp("!") Then
                    _i += 1
                    Return Make("NOT", ParseNot())
                End If
                Return ParseCmp()
            End Function

            Private Function ParseCmp() As Node
                Dim n = ParseAdd()
                Dim negate = False
                If IsWord("not") Then negate = True : _i += 1
                Dim r As Node = Nothing
                If IsWord("like") Then
                    _i += 1 : r = Make("LIKE", n, ParseAdd())
                ElseIf IsWord("in") Then
                    _i += 1 : Expect("(")
                    Dim o = DirectCast(Make("IN", n), Op)
                    Do
                        o.Args.Add(ParseAdd())
                        If IsOp(",") Then _i += 1 Else Exit Do
                    Loop
                    Expect(")") : r = o
                ElseIf IsWord("between") Then
                    _i += 1 : Expect("(")
                    Dim a = ParseAdd() : Expect(",")
                    Dim b = ParseAdd() : Expect(")")
                    r = Make("BETWEEN", n, a, b)
                ElseIf IsWord("is") Then
                    _i += 1
                    If IsWord("not") Then negate = Not negate : _i += 1
                    If Not IsWord("null") Then Throw New FormatException("NULL expected in criteria")
                    _i += 1 : r = Make("ISNULLOP", n)
                Else
                    For Each o In {"=", "==", "<>", "!=", "<", ">", "<=", ">="}
                        If IsOp(o) Then
                            _i += 1
                            Dim name = If(o = "==", "=", If(o = "!=", "<>", o))
                            Return Make(name, n, ParseAdd())
                        End If
                    Next
                    Return n
                End If
                Return If(negate, Make("NOT", r), r)
            End Function

            Private Function ParseAdd() As Node
                Dim n = ParseMul()
                Do While IsOp("+") OrElse IsOp("-")
                    Dim o = Peek().Substring(1) : _i += 1
                    n = Make(o, n, ParseMul())
                Loop
                Return n
            End Function

            Private Function ParseMul() As Node
                Dim n = ParseUnary()
                Do While IsOp("*") OrElse IsOp("/") OrElse IsOp("%")
                    Dim o = Peek().Substring(1) : _i += 1
                    n = Make(o, n, ParseUnary())
                Loop
                Return n
            End Function

            Private Function ParseUnary() As Node
                If IsOp("-") Then
                    _i += 1
                    Return Make("NEG", ParseUnary())
                End If
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As Node
                Dim t = Peek()
                If t = "" Then Throw New FormatException("Unexpected end of criteria")
                _i += 1
                Select Case t(0)
                    Case "["c : Return New Field With {.Name = t.Substring(1)}
                    Case "'"c : Return New Literal With {.Value = t.Substring(1)}
                    Case "#"c : Return New Literal With {.Value = Date.Parse(t.Substring(1), Globalization.CultureInfo.InvariantCulture)}
                    Case "0"c
                        Dim s = t.Substring(1)
                        If s.Contains(".") Then Return New Literal With {.Value = Decimal.Parse(s, Globalization.CultureInfo.InvariantCulture)}
                        Dim l = Long.Parse(s)
                        Return New Literal With {.Value = If(l <= Integer.MaxValue, CObj(CInt(l)), l)}
                    Case "o"c
                        If t = "o(" Then
                            Dim n = ParseExpr()
                            Expect(")")
                            Return n
                        End If
                        ' The library's Parse binds each ? to a parameter value passed along with
                        ' the text; this stub takes no such values, so ? always evaluates to null.
                        If t = "o?" Then Return New Literal
                        Throw New FormatException("Unexpected '" & t.Substring(1) & "' in criteria")
                End Select
                Dim w = t.Substring(1)
                Select Case w.ToUpperInvariant()
                    Case "TRUE" : Return New Literal With {.Value = True}
                    Case "FALSE" : Return New Literal With {.Value = False}
                    Case "NULL" : Return New Literal
                End Select
                If IsOp("(") Then
                    _i += 1
                    Dim o As New Op With {.Name = w.ToUpperInvariant()}
                    If Not IsOp(")") Then
                        Do
                            o.Args.Add(ParseExpr())
                            If IsOp(",") Then _i += 1 Else Exit Do
                        Loop
                    End If
                    Expect(")")
                    Return o
                End If
                Return New Field With {.Name = w, .Bare = True}
            End Function
        End Class
    End Class
End Namespace
