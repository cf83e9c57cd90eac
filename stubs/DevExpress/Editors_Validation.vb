' Stand-in for DevExpress.XtraEditors.DXErrorProvider (not available here): validation rules checked against the editors' values.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Enum ConditionOperator
        None
        Equals
        NotEquals
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        BeginsWith
        EndsWith
        Contains
        NotContains
        [Like]
        NotLike
        IsBlank
        IsNotBlank
        AnyOf
        NotAnyOf
    End Enum
    Public Enum ValidationMode
        [Default]
        Auto
        Manual
    End Enum
    Public Enum ErrorType
        None
        [Default]
        Information
        Warning
        Critical
        User1
        User2
        User3
        User4
        User5
        User6
        User7
        User8
        User9
    End Enum
    Public Enum CompareControlOperator
        None
        Equals
        NotEquals
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
    End Enum

    Public MustInherit Class ValidationRuleBase
        Public Property ErrorText As String = ""
        Public Property ErrorType As ErrorType = ErrorType.Default
        Public Property CaseSensitive As Boolean
        Public MustOverride Function Validate(control As Control, value As Object) As Boolean
        Protected Shared Function IsBlank(v As Object) As Boolean
            Return v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v).Length = 0)
        End Function
        ' Compares two values as numbers, dates or text.
        Protected Function CompareValues(a As Object, b As Object) As Integer
            If IsBlank(a) OrElse IsBlank(b) Then Return If(IsBlank(a), If(IsBlank(b), 0, -1), 1)
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return Decimal.Compare(CDec(a), CDec(b))
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                If IsDate(a) AndAlso IsDate(b) Then Return Date.Compare(CDate(a), CDate(b))
            End If
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), Not CaseSensitive)
        End Function
    End Class

    Public Class ValidationRule
        Inherits ValidationRuleBase
        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Return True
        End Function
    End Class

    Public Class ConditionValidationRule
        Inherits ValidationRuleBase
        Public Sub New()
        End Sub
        Public Sub New(name As String, conditionOperator As ConditionOperator)
            Me.ConditionOperator = conditionOperator
        End Sub
        Public Sub New(name As String, conditionOperator As ConditionOperator, value1 As Object)
            Me.New(name, conditionOperator) : Me.Value1 = value1
        End Sub
        Public Sub New(name As String, conditionOperator As ConditionOperator, value1 As Object, value2 As Object)
            Me.New(name, conditionOperator, value1) : Me.Value2 = value2
        End Sub
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Values As New List(Of Object)

        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Dim cmp = If(CaseSensitive, StringComparison.CurrentCulture, StringComparison.CurrentCultureIgnoreCase)
            Dim s = If(IsBlank(value), "", Convert.ToString(value))
            Select Case ConditionOperator
                Case ConditionOperator.None : Return True
                Case ConditionOperator.IsBlank : Return IsBlank(value)
                Case ConditionOperator.IsNotBlank : Return Not IsBlank(value)
                Case ConditionOperator.Equals : Return CompareValues(value, Value1) = 0
                Case ConditionOperator.NotEquals : Return CompareValues(value, Value1) <> 0
                Case ConditionOperator.Less : Return Not IsBlank(value) AndAlso CompareValues(value, Value1) < 0
                Case ConditionOperator.Greater : Return Not IsBlank(value) AndAlso CompareValues(value, Value1) > 0
                Case ConditionOperator.GreaterOrEqual : Return Not IsBlank(value) AndAlso CompareValues(value, Value1) >= 0
                Case ConditionOperator.LessOrEqual : Return Not IsBlank(value) AndAlso CompareValues(value, Value1) <= 0
                Case ConditionOperator.Between : Return Not IsBlank(value) AndAlso CompareValues(value, Value1) >= 0 AndAlso CompareValues(value, Value2) <= 0
                Case ConditionOperator.NotBetween : Return IsBlank(value) OrElse CompareValues(value, Value1) < 0 OrElse CompareValues(value, Value2) > 0
                Case ConditionOperator.BeginsWith : Return s.StartsWith(Convert.ToString(Value1), cmp)
                Case ConditionOperator.EndsWith : Return s.EndsWith(Convert.ToString(Value1), cmp)
                Case ConditionOperator.Contains : Return s.IndexOf(Convert.ToString(Value1), cmp) >= 0
                Case ConditionOperator.NotContains : Return s.IndexOf(Convert.ToString(Value1), cmp) < 0
                Case ConditionOperator.Like : Return LikeMatch(s)
                Case ConditionOperator.NotLike : Return Not LikeMatch(s)
                Case ConditionOperator.AnyOf : Return Values.Any(Function(v) CompareValues(value, v) = 0)
                Case ConditionOperator.NotAnyOf : Return Not Values.Any(Function(v) CompareValues(value, v) = 0)
            End Select
            Return True
        End Function

        Private Function LikeMatch(s As String) As Boolean
            Dim pattern = "^" & Text.RegularExpressions.Regex.Escape(Convert.ToString(Value1)).Replace("%", ".*").Replace("_", ".") & "$"
            Return Text.RegularExpressions.Regex.IsMatch(s, pattern, If(CaseSensitive, Text.RegularExpressions.RegexOptions.None, Text.RegularExpressions.RegexOptions.IgnoreCase))
        End Function
    End Class

    Public Class CompareAgainstControlValidationRule
        Inherits ValidationRuleBase
        Public Property Control As Control
        Public Property CompareControlOperator As CompareControlOperator
        Public Overrides Function Validate(target As Control, value As Object) As Boolean
            If Control Is Nothing Then Return True
            Dim other = DXValidationProvider.ValueOf(Control)
            Dim c = CompareValues(value, other)
            Select Case CompareControlOperator
                Case CompareControlOperator.Equals : Return c = 0
                Case CompareControlOperator.NotEquals : Return c <> 0
                Case CompareControlOperator.Less : Return c < 0
                Case CompareControlOperator.Greater : Return c > 0
                Case CompareControlOperator.GreaterOrEqual : Return c >= 0
                Case CompareControlOperator.LessOrEqual : Return c <= 0
            End Select
            Return True
        End Function
    End Class

    Public Class ValidationFailedEventArgs
        Inherits EventArgs
        Public Sub New(control As Control, errorText As String)
            InvalidControl = control : Me.ErrorText = errorText
        End Sub
        Public ReadOnly Property InvalidControl As Control
        Public Property ErrorText As String
    End Class
    Public Class ValidationSucceededEventArgs
        Inherits EventArgs
        Public Sub New(control As Control)
            ValidControl = control
        End Sub
        Public ReadOnly Property ValidControl As Control
    End Class
    Public Delegate Sub ValidationFailedEventHandler(sender As Object, e As ValidationFailedEventArgs)
    Public Delegate Sub ValidationSucceededEventHandler(sender As Object, e As ValidationSucceededEventArgs)

    ' Holds a rule per control; Validate checks them all and marks the failing controls.
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly _rules As New Dictionary(Of Control, ValidationRuleBase)
        Private ReadOnly _invalid As New List(Of Control)
        Private _errors As ErrorProvider
        Private _mode As ValidationMode

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ValidateHiddenControls As Boolean = True
        Public Property ValidationMode As ValidationMode
            Get
                Return _mode
            End Get
            Set(value As ValidationMode)
                _mode = value
            End Set
        End Property
        Public Event ValidationFailed As ValidationFailedEventHandler
        Public Event ValidationSucceeded As ValidationSucceededEventHandler

        Friend Shared Function ValueOf(c As Control) As Object
            Dim be = TryCast(c, BaseEdit)
            If be IsNot Nothing Then Return be.EditValue
            Return c.Text
        End Function

        Public Sub SetValidationRule(control As Control, rule As ValidationRuleBase)
            If control Is Nothing Then Return
            If rule Is Nothing Then
                If _rules.Remove(control) Then RemoveHandler control.Validating, AddressOf ControlValidating
                RemoveControlError(control)
                Return
            End If
            If Not _rules.ContainsKey(control) Then AddHandler control.Validating, AddressOf ControlValidating
            _rules(control) = rule
        End Sub
        Public Function GetValidationRule(control As Control) As ValidationRuleBase
            Dim r As ValidationRuleBase = Nothing
            _rules.TryGetValue(control, r)
            Return r
        End Function

        Private Sub ControlValidating(sender As Object, e As CancelEventArgs)
            If _mode = ValidationMode.Auto Then Validate(CType(sender, Control))
        End Sub

        Public Function Validate() As Boolean
            Dim ok = True
            For Each c In _rules.Keys.ToList()
                If Not ValidateHiddenControls AndAlso Not c.Visible Then Continue For
                If Not Validate(c) Then ok = False
            Next
            Return ok
        End Function

        Public Function Validate(control As Control) As Boolean
            Dim rule = GetValidationRule(control)
            If rule Is Nothing Then Return True
            If rule.Validate(control, ValueOf(control)) Then
                RemoveControlError(control)
                RaiseEvent ValidationSucceeded(Me, New ValidationSucceededEventArgs(control))
                Return True
            End If
            If Not _invalid.Contains(control) Then _invalid.Add(control)
            Dim text = rule.ErrorText
            If _errors Is Nothing Then _errors = New ErrorProvider() With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}
            _errors.SetError(control, If(String.IsNullOrEmpty(text), "Invalid value", text))
            RaiseEvent ValidationFailed(Me, New ValidationFailedEventArgs(control, text))
            Return False
        End Function

        Public Sub RemoveControlError(control As Control)
            _invalid.Remove(control)
            If _errors IsNot Nothing Then _errors.SetError(control, "")
        End Sub
        Public Sub RemoveControlErrors()
            For Each c In _invalid.ToList()
                RemoveControlError(c)
            Next
        End Sub
        Public Function GetInvalidControls() As IList(Of Control)
            Return _invalid.AsReadOnly()
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' DXErrorProvider: an ErrorProvider that also takes an error type.
    Public Class DXErrorProvider
        Inherits ErrorProvider
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' The error type is ignored in this stub, so every error shows the standard Windows Forms
        ''' icon, while DevExpress picks the icon from the ErrorType.
        ''' </summary>
        Public Overloads Sub SetError(control As Control, text As String, type As ErrorType)
            SetError(control, text)
        End Sub
        ''' <summary>
        ''' This stub always returns False, whatever errors are set, while DevExpress reports
        ''' whether any control currently has an error.
        ''' </summary>
        Public Function HasErrors() As Boolean
            Return False
        End Function
        Public Sub ClearErrors()
            Clear()
        End Sub
    End Class
End Namespace
