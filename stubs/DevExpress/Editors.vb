' Stand-in for DevExpress.XtraEditors (not available here): editors built on Windows Forms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
        BeforeText
        AfterText
    End Enum
    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum
    Public Enum RadioGroupItemsLayout
        [Default]
        Column
        Flow
    End Enum
    Public Enum RadioItemHorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum FindMode
        [Default]
        Always
        FindClick
    End Enum
    Public Enum Alignment
        [Default]
        Near
        Center
        Far
    End Enum

    ' Base of all editors: keeps EditValue, raises the editor events, reads its settings from Properties.
    Public Class BaseEdit
        Inherits Control
        Implements ISupportInitialize

        Private _properties As RepositoryItem
        Private _editValue As Object
        Private _oldEditValue As Object
        Private _errorText As String = ""
        Private _error As ErrorProvider
        Protected Updating As Integer

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            SetProperties(CreateProperties())
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItem
            Return New RepositoryItem()
        End Function

        Friend Sub SetProperties(p As RepositoryItem)
            If _properties IsNot Nothing AndAlso _properties.OwnerEdit Is Me Then _properties.OwnerEdit = Nothing
            _properties = p
            p.OwnerEdit = Me
            OnPropertiesChangedCore()
        End Sub

        <Browsable(False)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        Friend Sub OnPropertiesChangedCore()
            If Updating > 0 OrElse IsDisposed OrElse Disposing Then Return
            Updating += 1
            Try
                ApplyProperties()
                UpdateDisplay()
            Finally
                Updating -= 1
            End Try
        End Sub

        ' Brings the hosted control in line with Properties.
        Protected Overridable Sub ApplyProperties()
        End Sub

        ' Shows EditValue in the hosted control.
        Protected Overridable Sub UpdateDisplay()
        End Sub

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        Public ReadOnly Property OldEditValue As Object
            Get
                Return _oldEditValue
            End Get
        End Property

        Protected Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function

        ' Changes EditValue, raising EditValueChanging (which may cancel) and EditValueChanged.
        Protected Function SetEditValue(value As Object, refresh As Boolean) As Boolean
            If Not SameValue(_editValue, value) AndAlso SameKey(_editValue, value) Then
                If refresh Then UpdateDisplaySafe()
                Return True
            End If
            If SameValue(_editValue, value) Then
                _editValue = value
                If refresh Then UpdateDisplaySafe()
                Return True
            End If
            Dim e As New ChangingEventArgs(_editValue, value)
            Properties.RaiseEditValueChanging(Me, e)
            If e.Cancel Then
                UpdateDisplaySafe()
                Return False
            End If
            _oldEditValue = _editValue
            _editValue = e.NewValue
            IsModified = True
            If refresh OrElse Not Object.Equals(value, e.NewValue) Then UpdateDisplaySafe()
            OnEditValueChanged()
            Properties.RaiseEditValueChanged(Me, EventArgs.Empty)
            WriteBindings()
            Return True
        End Function

        ' Windows Forms writes an editor's bindings when it validates or its BindingSource ends the
        ' edit; Mono does neither (ContainerControl.Validate is empty), so a changed value is written
        ' to the bound field here unless the field already holds it (the binding just showed it).
        Private Sub WriteBindings()
            If DataBindings.Count = 0 Then Return
            For Each b As Binding In DataBindings
                If (b.PropertyName <> "EditValue" AndAlso b.PropertyName <> "Text") OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never OrElse Not b.IsBinding Then Continue For
                Try
                    Dim cur = b.BindingManagerBase.Current
                    Dim pd = TypeDescriptor.GetProperties(cur).Find(b.BindingMemberInfo.BindingField, True)
                    Dim mine = If(b.PropertyName = "Text", CObj(Text), _editValue)
                    If pd IsNot Nothing AndAlso SameBound(pd.GetValue(cur), mine) Then Continue For
                    b.WriteValue()
                Catch ex As Exception
                End Try
            Next
        End Sub

        Private Shared Function SameBound(src As Object, v As Object) As Boolean
            If src Is Nothing OrElse IsDBNull(src) Then Return v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v) = "")
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            Return src.Equals(v) OrElse Convert.ToString(src) = Convert.ToString(v)
        End Function

        ' Look-ups take the same key of another type (5 and "5", as a binding reads it back) as no change.
        Protected Overridable Function SameKey(a As Object, b As Object) As Boolean
            Return False
        End Function

        ' Sets the starting value (a grid cell's) without raising the change events.
        Friend Sub InitEditValue(value As Object)
            _editValue = value
            UpdateDisplaySafe()
        End Sub

        Protected Sub UpdateDisplaySafe()
            Updating += 1
            Try
                UpdateDisplay()
            Finally
                Updating -= 1
            End Try
        End Sub

        Protected Overridable Sub OnEditValueChanged()
        End Sub

        Public Custom Event EditValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.EditValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.EditValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseEditValueChanged(sender, e)
            End RaiseEvent
        End Event

        Public Custom Event EditValueChanging As ChangingEventHandler
            AddHandler(value As ChangingEventHandler)
                AddHandler Properties.EditValueChanging, value
            End AddHandler
            RemoveHandler(value As ChangingEventHandler)
                RemoveHandler Properties.EditValueChanging, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ChangingEventArgs)
                Properties.RaiseEditValueChanging(sender, e)
            End RaiseEvent
        End Event

        Public Custom Event CustomDisplayText As CustomDisplayTextEventHandler
            AddHandler(value As CustomDisplayTextEventHandler)
                AddHandler Properties.CustomDisplayText, value
            End AddHandler
            RemoveHandler(value As CustomDisplayTextEventHandler)
                RemoveHandler Properties.CustomDisplayText, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CustomDisplayTextEventArgs)
                Properties.RaiseCustomDisplayText(sender, e)
            End RaiseEvent
        End Event

        Public Custom Event ParseEditValue As ConvertEditValueEventHandler
            AddHandler(value As ConvertEditValueEventHandler)
                AddHandler Properties.ParseEditValue, value
            End AddHandler
            RemoveHandler(value As ConvertEditValueEventHandler)
                RemoveHandler Properties.ParseEditValue, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ConvertEditValueEventArgs)
                Properties.RaiseParseEditValue(sender, e)
            End RaiseEvent
        End Event

        Public Custom Event FormatEditValue As ConvertEditValueEventHandler
            AddHandler(value As ConvertEditValueEventHandler)
                AddHandler Properties.FormatEditValue, value
            End AddHandler
            RemoveHandler(value As ConvertEditValueEventHandler)
                RemoveHandler Properties.FormatEditValue, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ConvertEditValueEventArgs)
                Properties.RaiseFormatEditValue(sender, e)
            End RaiseEvent
        End Event

        Public Event InvalidValue As EventHandler

        Public Overridable ReadOnly Property DisplayText As String
            Get
                If Properties Is Nothing Then Return ""
                Return Properties.GetDisplayText(EditValue)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Property IsModified As Boolean
        Public ReadOnly Property IsEditorActive As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property
        Public Property EnterMoveNextControl As Boolean
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As Object
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As Object
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property BorderStyle As BorderStyles
        Public Property InplaceType As Object
        Public Property ErrorIcon As Image
        Public Property ErrorIconAlignment As ErrorIconAlignment = ErrorIconAlignment.MiddleRight
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return Properties.LookAndFeel
            End Get
        End Property
        Public Property AutoSizeInLayoutControl As Boolean

        Public Property ErrorText As String
            Get
                Return _errorText
            End Get
            Set(value As String)
                _errorText = If(value, "")
                If _error Is Nothing AndAlso _errorText = "" Then Return
                If _error Is Nothing Then _error = New ErrorProvider()
                _error.SetError(Me, _errorText)
            End Set
        End Property

        Public Overridable Property [ReadOnly] As Boolean
            Get
                Return Properties.ReadOnly
            End Get
            Set(value As Boolean)
                Properties.ReadOnly = value
            End Set
        End Property

        ' Validates the current value (raises Validating); true when valid.
        Public Overridable Function DoValidate() As Boolean
            Dim e As New CancelEventArgs()
            OnValidating(e)
            If e.Cancel Then Return False
            OnValidated(EventArgs.Empty)
            Return True
        End Function
        Public Function DoValidate(mode As Object) As Boolean
            Return DoValidate()
        End Function

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub
        ''' <summary>
        ''' BeginInit and EndInit are both empty here, so each setting made between them takes
        ''' effect at once, whereas DevExpress holds back such changes until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _properties IsNot Nothing AndAlso _properties.OwnerEdit Is Me Then _properties.OwnerEdit = Nothing
            MyBase.Dispose(disposing)
        End Sub
        Public Overridable Sub SelectAll()
        End Sub
        Public Overridable Sub DeselectAll()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub, unlike DevExpress, where SendKey passes the given key to the
        ''' editor as if the user had typed it.
        ''' </summary>
        Public Sub SendKey(e As Object)
        End Sub
        Public Sub Refresh(full As Boolean)
            UpdateDisplaySafe()
        End Sub
        Public Sub ShowToolTip()
        End Sub
        Public Function CalcBestSize() As Size
            Return PreferredSize
        End Function

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        ' Hooks a hosted control so its key, mouse and focus events reach the editor's handlers.
        Protected Sub HookInner(c As Control)
            AddHandler c.KeyDown, Sub(s, e)
                                      OnKeyDown(e)
                                      If Not e.Handled Then Properties.RaiseKeyDown(Me, e)
                                      If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso Parent IsNot Nothing Then
                                          Parent.SelectNextControl(Me, Not e.Shift, True, True, True)
                                          e.Handled = True
                                      End If
                                  End Sub
            AddHandler c.KeyPress, Sub(s, e)
                                       OnKeyPress(e)
                                       If Not e.Handled Then Properties.RaiseKeyPress(Me, e)
                                   End Sub
            AddHandler c.KeyUp, Sub(s, e)
                                    OnKeyUp(e)
                                    If Not e.Handled Then Properties.RaiseKeyUp(Me, e)
                                End Sub
            AddHandler c.Click, Sub(s, e)
                                    OnClick(e)
                                    Properties.RaiseClick(Me, e)
                                End Sub
            AddHandler c.DoubleClick, Sub(s, e)
                                          OnDoubleClick(e)
                                          Properties.RaiseDoubleClick(Me, e)
                                      End Sub
            AddHandler c.MouseDown, Sub(s, e)
                                        OnMouseDown(e)
                                        Properties.RaiseMouseDown(Me, e)
                                    End Sub
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler c.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler c.MouseLeave, Sub(s, e) OnMouseLeave(e)
            AddHandler c.MouseHover, Sub(s, e) OnMouseHover(e)
            AddHandler c.MouseMove, Sub(s, e) OnMouseMove(e)
            AddHandler c.GotFocus, Sub(s, e) OnGotFocus(e)
            AddHandler c.LostFocus, Sub(s, e) OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            Properties.RaiseEnter(Me, e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            Properties.RaiseLeave(Me, e)
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            If Not e.Cancel Then Properties.RaiseValidating(Me, e)
        End Sub

        Protected Overridable ReadOnly Property FocusTarget As Control
            Get
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim t = FocusTarget
            If t IsNot Nothing AndAlso t.CanFocus AndAlso Not t.Focused Then t.Focus()
        End Sub
    End Class

    ' A text box editor; ButtonEdit and the drop-down editors build on it.
    Public Class TextEdit
        Inherits BaseEdit
        Friend Inner As Control
        Private ReadOnly _buttons As New List(Of Control)

        Public Sub New()
            Inner = CreateInner()
            Inner.Dock = DockStyle.Fill
            Controls.Add(Inner)
            HookInner(Inner)
            AddHandler Inner.TextChanged, AddressOf InnerTextChanged
            AddHandler Inner.Leave, Sub() OnInnerLeave()
            OnPropertiesChangedCore()
        End Sub

        Protected Overridable Function CreateInner() As Control
            Return New TextBox() With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function

        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected Overrides ReadOnly Property FocusTarget As Control
            Get
                Return Inner
            End Get
        End Property

        Public ReadOnly Property MaskBox As TextBox
            Get
                Return TryCast(Inner, TextBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            If Inner Is Nothing Then Return
            Dim p = Properties
            Dim tb = TryCast(Inner, TextBox)
            If tb IsNot Nothing Then
                tb.ReadOnly = p.ReadOnly OrElse TextStyleOf() = TextEditStyles.DisableTextEditor
                tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
                tb.PasswordChar = p.PasswordChar
                tb.UseSystemPasswordChar = p.UseSystemPasswordChar
                tb.CharacterCasing = p.CharacterCasing
            End If
            Inner.Visible = TextStyleOf() <> TextEditStyles.HideTextEditor
            BuildButtons()
        End Sub

        Protected Overridable Function TextStyleOf() As TextEditStyles
            Return TextEditStyles.Standard
        End Function

        ' Buttons shown beside the text (ButtonEdit and its heirs).
        Protected Overridable Function ButtonList() As EditorButtonCollection
            Return Nothing
        End Function

        Protected Overridable Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible
        End Function

        Private Sub BuildButtons()
            For Each c In _buttons
                Controls.Remove(c)
                c.Dispose()
            Next
            _buttons.Clear()
            Dim list = ButtonList()
            If list Is Nothing Then Return
            Dim shown = list.Cast(Of EditorButton)().Where(Function(x) ShowsButton(x)).ToList()
            For Each b In shown
                Dim eb = b
                Dim btn As New EditorButtonControl() With {.Width = If(b.Width > 0, b.Width, 20), .Dock = If(b.IsLeft, DockStyle.Left, DockStyle.Right), .Enabled = b.Enabled, .TabStop = False, .FlatStyle = FlatStyle.Flat, .Tag = b, .Padding = Padding.Empty, .Margin = Padding.Empty}
                btn.FlatAppearance.BorderSize = 1
                If b.Image IsNot Nothing Then
                    btn.Image = b.Image
                Else
                    btn.Caption = ButtonCaption(b)
                End If
                If TextStyleOf() = TextEditStyles.HideTextEditor AndAlso shown.Count = 1 Then btn.Dock = DockStyle.Fill
                AddHandler btn.MouseDown, Sub() OnEditorButtonPressed(eb)
                AddHandler btn.Click, Sub() OnEditorButtonClick(eb)
                _buttons.Add(btn)
                Controls.Add(btn)
            Next
            Inner.BringToFront()
        End Sub

        Private Shared Function ButtonCaption(b As EditorButton) As String
            If Not String.IsNullOrEmpty(b.Caption) Then Return b.Caption
            Select Case b.Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return "v"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "^"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "x"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "ok"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Glyph : Return ""
                Case Else : Return "..."
            End Select
        End Function

        Protected Overridable Sub OnEditorButtonPressed(b As EditorButton)
        End Sub
        Protected Overridable Sub OnEditorButtonClick(b As EditorButton)
        End Sub

        ' Text typed by the user becomes EditValue.
        Private Sub InnerTextChanged(sender As Object, e As EventArgs)
            MyBase.OnTextChanged(e)
            If Updating > 0 Then Return
            OnUserText(Inner.Text)
        End Sub

        Protected Overridable Sub OnUserText(text As String)
            Dim value = ParseText(text)
            Dim ce As New ConvertEditValueEventArgs(value)
            Properties.RaiseParseEditValue(Me, ce)
            If ce.Handled Then value = ce.Value
            SetEditValue(value, False)
        End Sub

        Protected Overridable Function ParseText(text As String) As Object
            Select Case Properties.Mask.MaskType
                Case MaskType.Numeric
                    Dim d As Decimal
                    If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                    Dim t As Date
                    If Properties.Mask.EditMask <> "" AndAlso Date.TryParseExact(text, Properties.Mask.EditMask, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, t) Then Return t
                    If Date.TryParse(text, t) Then Return t
            End Select
            Return text
        End Function

        Protected Overridable Sub OnInnerLeave()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Dim t = If(TypeOf EditValue Is String AndAlso Properties.Mask.MaskType = MaskType.None, CStr(EditValue), DisplayText)
            If Inner.Text <> t Then Inner.Text = t
        End Sub

        Public Overrides Property Text As String
            Get
                If Inner Is Nothing Then Return DisplayText
                Return Inner.Text
            End Get
            Set(value As String)
                If Inner Is Nothing Then Return
                Inner.Text = If(value, "")
                If Updating > 0 Then OnUserText(Inner.Text)
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Properties.ReadOnly Then Return
            If Properties.Mask.MaskType = MaskType.Numeric Then
                Dim sep = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
                Dim ok = Char.IsDigit(e.KeyChar) OrElse e.KeyChar.ToString() = sep OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c
                If Not ok Then e.Handled = True
            End If
        End Sub

        ' A RegEx mask lets the editor be left only with text that matches it (or with none).
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            Dim m = Properties.Mask
            If m.MaskType = MaskType.RegEx AndAlso m.EditMask <> "" AndAlso Text <> "" Then
                If Not System.Text.RegularExpressions.Regex.IsMatch(Text, "^(?:" & m.EditMask & ")$") Then
                    ErrorText = "Invalid value"
                    e.Cancel = True
                    Return
                End If
                ErrorText = ""
            End If
            MyBase.OnValidating(e)
        End Sub

        Public Overrides Sub SelectAll()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.SelectAll()
            Dim cb = TryCast(Inner, ComboBox)
            If cb IsNot Nothing Then cb.SelectAll()
        End Sub
        Public Overrides Sub DeselectAll()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.DeselectAll()
        End Sub
        Public Property SelectionStart As Integer
            Get
                Dim tb = TryCast(Inner, TextBoxBase)
                Return If(tb Is Nothing, 0, tb.SelectionStart)
            End Get
            Set(value As Integer)
                Dim tb = TryCast(Inner, TextBoxBase)
                If tb IsNot Nothing Then tb.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Dim tb = TryCast(Inner, TextBoxBase)
                Return If(tb Is Nothing, 0, tb.SelectionLength)
            End Get
            Set(value As Integer)
                Dim tb = TryCast(Inner, TextBoxBase)
                If tb IsNot Nothing Then tb.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Dim tb = TryCast(Inner, TextBoxBase)
                Return If(tb Is Nothing, "", tb.SelectedText)
            End Get
            Set(value As String)
                Dim tb = TryCast(Inner, TextBoxBase)
                If tb IsNot Nothing Then tb.SelectedText = value
            End Set
        End Property
        Public Overloads Sub [Select](start As Integer, length As Integer)
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.Select(start, length)
        End Sub
        Public Sub Copy()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.Copy()
        End Sub
        Public Sub Cut()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.Cut()
        End Sub
        Public Sub Paste()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.Paste()
        End Sub
        Public Sub ScrollToCaret()
            Dim tb = TryCast(Inner, TextBoxBase)
            If tb IsNot Nothing Then tb.ScrollToCaret()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            If Inner IsNot Nothing Then Inner.Font = Font
        End Sub
    End Class

    ' The small button beside an editor's text; draws its caption itself so it shows at 20 pixels.
    Friend Class EditorButtonControl
        Inherits Button
        Public Caption As String = ""
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Caption, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Function ButtonList() As EditorButtonCollection
            Return Properties.Buttons
        End Function
        Protected Overrides Function TextStyleOf() As TextEditStyles
            Return Properties.TextEditStyle
        End Function
        Protected Overrides Sub OnEditorButtonPressed(b As EditorButton)
            Properties.RaiseButtonPressed(Me, New ButtonPressedEventArgs(b))
        End Sub
        Protected Overrides Sub OnEditorButtonClick(b As EditorButton)
            Properties.RaiseButtonClick(Me, New ButtonPressedEventArgs(b))
        End Sub
        Public Custom Event ButtonClick As ButtonPressedEventHandler
            AddHandler(value As ButtonPressedEventHandler)
                AddHandler Properties.ButtonClick, value
            End AddHandler
            RemoveHandler(value As ButtonPressedEventHandler)
                RemoveHandler Properties.ButtonClick, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ButtonPressedEventArgs)
                Properties.RaiseButtonClick(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event ButtonPressed As ButtonPressedEventHandler
            AddHandler(value As ButtonPressedEventHandler)
                AddHandler Properties.ButtonPressed, value
            End AddHandler
            RemoveHandler(value As ButtonPressedEventHandler)
                RemoveHandler Properties.ButtonPressed, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ButtonPressedEventArgs)
                Properties.RaiseButtonPressed(sender, e)
            End RaiseEvent
        End Event
        Public Sub PerformClick(button As EditorButton)
            OnEditorButtonClick(button)
        End Sub
    End Class

    ' An editor with a drop-down; the Combo button opens it.
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Private _popup As ToolStripDropDown
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property
        Protected Shared Function IsDropButton(b As EditorButton) As Boolean
            Return b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown
        End Function
        Protected Overrides Sub OnEditorButtonClick(b As EditorButton)
            MyBase.OnEditorButtonClick(b)
            If IsDropButton(b) Then ShowPopup()
        End Sub

        Public Custom Event Popup As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.Popup, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.Popup, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaisePopup(sender)
            End RaiseEvent
        End Event
        Public Custom Event QueryPopUp As CancelEventHandler
            AddHandler(value As CancelEventHandler)
                AddHandler Properties.QueryPopUp, value
            End AddHandler
            RemoveHandler(value As CancelEventHandler)
                RemoveHandler Properties.QueryPopUp, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CancelEventArgs)
            End RaiseEvent
        End Event
        Public Custom Event CloseUp As CloseUpEventHandler
            AddHandler(value As CloseUpEventHandler)
                AddHandler Properties.CloseUp, value
            End AddHandler
            RemoveHandler(value As CloseUpEventHandler)
                RemoveHandler Properties.CloseUp, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CloseUpEventArgs)
                Properties.RaiseCloseUp(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event Closed As ClosedEventHandler
            AddHandler(value As ClosedEventHandler)
                AddHandler Properties.Closed, value
            End AddHandler
            RemoveHandler(value As ClosedEventHandler)
                RemoveHandler Properties.Closed, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ClosedEventArgs)
                Properties.RaiseClosed(sender)
            End RaiseEvent
        End Event

        ' The control shown in the drop-down; Nothing when the editor has none of its own.
        Protected Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function
        ' The value the drop-down holds when it closes.
        Protected Overridable Function PopupValue(c As Control) As Object
            Return EditValue
        End Function

        Public Overridable Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Properties.RaiseQueryPopUp(Me) Then Return
            Dim c = CreatePopupControl()
            If c Is Nothing Then
                Properties.RaisePopup(Me)
                Return
            End If
            ClosePopup()
            Dim host As New ToolStripControlHost(c) With {.AutoSize = False, .Size = c.Size, .Margin = Padding.Empty, .Padding = Padding.Empty}
            GC.SuppressFinalize(host)
            _popup = New ToolStripDropDown() With {.Padding = Padding.Empty}
            _popup.Items.Add(host)
            AddHandler _popup.Closed, Sub(s, e)
                                          Dim args As New CloseUpEventArgs(PopupValue(c), e.CloseReason <> ToolStripDropDownCloseReason.Keyboard)
                                          Properties.RaiseCloseUp(Me, args)
                                          If args.AcceptValue Then SetEditValue(args.Value, True)
                                          Properties.RaiseClosed(Me)
                                          _popup = Nothing
                                      End Sub
            Properties.RaisePopup(Me)
            _popup.Show(Me, New Point(0, Height))
            c.Focus()
        End Sub
        Public Overridable Sub ClosePopup()
            If _popup IsNot Nothing Then _popup.Close()
        End Sub
        Public Sub CancelPopup()
            ClosePopup()
        End Sub
        Public Overridable ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _popup IsNot Nothing AndAlso _popup.Visible
            End Get
        End Property
        Public ReadOnly Property PopupForm As Form
            Get
                Return Nothing
            End Get
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Protected Overrides Function CreateInner() As Control
            Return New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(Inner, TextBox)
            If tb Is Nothing Then Return
            tb.ScrollBars = Properties.ScrollBars : tb.WordWrap = Properties.WordWrap : tb.AcceptsTab = Properties.AcceptsTab
        End Sub
        Public ReadOnly Property Lines As String()
            Get
                Return CType(Inner, TextBox).Lines
            End Get
        End Property
    End Class

    ' One line that opens a larger text box in its drop-down.
    Public Class MemoExEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoExEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoExEdit)
            End Get
        End Property
        Protected Overrides Function CreatePopupControl() As Control
            Return New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Size = New Size(Math.Max(Width, 200), 120), .Text = Convert.ToString(EditValue)}
        End Function
        Protected Overrides Function PopupValue(c As Control) As Object
            Return c.Text
        End Function
    End Class

    ' Shared part of the combo and look-up editors: a ComboBox listing ListItems().
    Public MustInherit Class PopupListEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateInner() As Control
            Dim cb As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
            AddHandler cb.KeyPress, AddressOf TypeAhead
            AddHandler cb.SelectionChangeCommitted, Sub() OnListPick()
            AddHandler cb.SelectedIndexChanged, Sub() OnListPick()
            AddHandler cb.DropDown, Sub()
                                        BeforeDrop()
                                        ' The result of QueryPopUp is ignored here, so the list
                                        ' still opens when a handler sets Cancel, whereas in
                                        ' DevExpress a cancelled QueryPopUp keeps the drop-down
                                        ' closed.
                                        Properties.RaiseQueryPopUp(Me)
                                        Properties.RaisePopup(Me)
                                    End Sub
            AddHandler cb.DropDownClosed, Sub()
                                              Properties.RaiseCloseUp(Me, New CloseUpEventArgs(EditValue, True))
                                              Properties.RaiseClosed(Me)
                                          End Sub
            Return cb
        End Function
        Protected ReadOnly Property Box As ComboBox
            Get
                Return CType(Inner, ComboBox)
            End Get
        End Property
        Protected Overrides Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible AndAlso Not IsDropButton(b)
        End Function
        Protected Overridable Sub BeforeDrop()
        End Sub

        ' The objects listed in the drop-down.
        Private _typed As String = ""
        Private _typedAt As Date
        ' In a list that takes no typing, the keys typed in quick succession pick the first item that
        ' starts with them (or else contains them).
        Private Sub TypeAhead(sender As Object, e As KeyPressEventArgs)
            If Box.DropDownStyle <> ComboBoxStyle.DropDownList OrElse Char.IsControl(e.KeyChar) Then Return
            e.Handled = True
            If (Date.Now - _typedAt).TotalSeconds > 1 Then _typed = ""
            _typedAt = Date.Now
            _typed &= e.KeyChar
            Dim texts = Box.Items.Cast(Of Object)().Select(Function(o) Convert.ToString(o)).ToList()
            Dim i = texts.FindIndex(Function(t) t.StartsWith(_typed, StringComparison.CurrentCultureIgnoreCase))
            If i < 0 Then i = texts.FindIndex(Function(t) t.IndexOf(_typed, StringComparison.CurrentCultureIgnoreCase) >= 0)
            If i >= 0 Then Box.SelectedIndex = i
        End Sub

        Protected MustOverride Function ListItems() As IList
        Protected Overridable Function ListSorted() As Boolean
            Return False
        End Function
        Protected Overridable Function ItemText(item As Object) As String
            Return Convert.ToString(item)
        End Function

        Protected Overrides Sub ApplyProperties()
            If Inner Is Nothing Then Return
            MyBase.ApplyProperties()
            Dim style = Properties.TextEditStyle
            Box.DropDownStyle = If(style = TextEditStyles.Standard AndAlso Not Properties.ReadOnly, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            Box.Enabled = Not Properties.ReadOnly
            FillList()
        End Sub

        Protected Sub FillList()
            Dim items = ListItems()
            Box.BeginUpdate()
            Box.Items.Clear()
            Dim texts = (From o In items.Cast(Of Object)() Select ItemText(o)).ToArray()
            If ListSorted() Then Array.Sort(texts, StringComparer.CurrentCulture)
            Box.Items.AddRange(texts)
            Box.EndUpdate()
        End Sub

        Protected Overridable Function IndexOfValue(value As Object) As Integer
            Dim items = ListItems()
            For i = 0 To items.Count - 1
                If SameValue(items(i), value) Then Return i
            Next
            If value Is Nothing Then Return -1
            Dim s = Convert.ToString(value)
            For i = 0 To items.Count - 1
                If ItemText(items(i)) = s Then Return i
            Next
            Return -1
        End Function

        Private Function BoxIndexFor(listIndex As Integer) As Integer
            If listIndex < 0 Then Return -1
            If Not ListSorted() Then Return If(listIndex < Box.Items.Count, listIndex, -1)
            Return Box.Items.IndexOf(ItemText(ListItems()(listIndex)))
        End Function
        Private Function ListIndexFor(boxIndex As Integer) As Integer
            If boxIndex < 0 Then Return -1
            If Not ListSorted() Then Return If(boxIndex < ListItems().Count, boxIndex, -1)
            Dim t = CStr(Box.Items(boxIndex))
            Dim items = ListItems()
            For i = 0 To items.Count - 1
                If ItemText(items(i)) = t Then Return i
            Next
            Return -1
        End Function

        Protected Overridable Function ValueAt(listIndex As Integer) As Object
            Return ListItems()(listIndex)
        End Function

        Private Sub OnListPick()
            If Updating > 0 Then Return
            Dim i = ListIndexFor(Box.SelectedIndex)
            If i < 0 Then Return
            Dim v = ValueAt(i)
            If SameValue(v, EditValue) Then Return
            If SetEditValue(v, True) Then RaiseSelectedIndexChanged()
        End Sub

        Protected MustOverride Sub RaiseSelectedIndexChanged()

        Protected Overrides Sub OnUserText(text As String)
            If Box.DropDownStyle = ComboBoxStyle.DropDownList Then Return
            Dim i = ListIndexFor(Box.Items.IndexOf(text))
            If i >= 0 Then
                SetEditValue(ValueAt(i), False)
            Else
                SetEditValue(TextToValue(text), False)
            End If
        End Sub

        Protected Overridable Function TextToValue(text As String) As Object
            Return text
        End Function

        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Dim i = IndexOfValue(EditValue)
            Dim bi = BoxIndexFor(i)
            If Box.Items.Count <> ListItems().Count Then
                FillList()
                bi = BoxIndexFor(i)
            End If
            If bi >= 0 Then
                If Box.SelectedIndex <> bi Then Box.SelectedIndex = bi
            Else
                If Box.SelectedIndex <> -1 Then Box.SelectedIndex = -1
                If Box.DropDownStyle = ComboBoxStyle.DropDown Then
                    Dim t = If(EditValue Is Nothing OrElse IsDBNull(EditValue), "", DisplayText)
                    If Box.Text <> t Then Box.Text = t
                End If
            End If
        End Sub

        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Dim i = IndexOfValue(value)
                EditValue = If(i >= 0, ValueAt(i), TextToValue(value))
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                Dim items = ListItems()
                If value >= 0 AndAlso value < items.Count Then
                    If SetEditValue(ValueAt(value), True) Then RaiseSelectedIndexChanged()
                ElseIf EditValue IsNot Nothing Then
                    If SetEditValue(Nothing, True) Then RaiseSelectedIndexChanged()
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, ListItems()(i), Nothing)
            End Get
            Set(value As Object)
                SelectedIndex = ListItems().IndexOf(value)
            End Set
        End Property

        Public Overrides Sub ShowPopup()
            If Not Properties.ReadOnly Then Box.DroppedDown = True
        End Sub
        Public Overrides Sub ClosePopup()
            Box.DroppedDown = False
        End Sub
        Public Overrides ReadOnly Property IsPopupOpen As Boolean
            Get
                Return Box.DroppedDown
            End Get
        End Property
    End Class

    Public Class ComboBoxEdit
        Inherits PopupListEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
        Protected Overrides Function ListItems() As IList
            Return Properties.Items
        End Function
        Protected Overrides Function ListSorted() As Boolean
            Return Properties.Sorted
        End Function
        Protected Overrides Sub RaiseSelectedIndexChanged()
            Properties.RaiseSelectedIndexChanged(Me)
        End Sub
        Public Custom Event SelectedIndexChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedIndexChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedIndexChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseSelectedIndexChanged(sender)
            End RaiseEvent
        End Event
        Public Custom Event SelectedValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
            End RaiseEvent
        End Event

    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemImageComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property
        Protected Overrides Function ItemText(item As Object) As String
            Return item.ToString()
        End Function
        Protected Overrides Function ValueAt(listIndex As Integer) As Object
            Return CType(Properties.Items(listIndex), ImageComboBoxItem).Value
        End Function
        Protected Overrides Function IndexOfValue(value As Object) As Integer
            Dim item = Properties.Items.GetItem(value)
            Return If(item Is Nothing, -1, Properties.Items.IndexOf(item))
        End Function
        Public Shadows Property SelectedItem As ImageComboBoxItem
            Get
                Return Properties.Items.GetItem(EditValue)
            End Get
            Set(value As ImageComboBoxItem)
                EditValue = If(value Is Nothing, Nothing, value.Value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Here this is just a ComboBoxEdit, so values the user enters are not added to the item list,
    ''' unlike DevExpress's MRUEdit, which adds newly entered values to its list of recent items.
    ''' </summary>
    Public Class MRUEdit
        Inherits ComboBoxEdit
    End Class

    Public Class DateEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateInner() As Control
            Dim d As New DateTimePicker() With {.Format = DateTimePickerFormat.Custom, .CustomFormat = " "}
            AddHandler d.ValueChanged, Sub() Picked()
            AddHandler d.CloseUp, Sub()
                                      Picked()
                                      Properties.RaiseCloseUp(Me, New CloseUpEventArgs(EditValue, True))
                                      Properties.RaiseClosed(Me)
                                  End Sub
            AddHandler d.DropDown, Sub() Properties.RaisePopup(Me)
            AddHandler d.KeyDown, Sub(s, e)
                                      If (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) AndAlso Not Properties.ReadOnly Then
                                          SetEditValue(Nothing, True)
                                      End If
                                  End Sub
            Return d
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property
        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return CType(Inner, DateTimePicker)
            End Get
        End Property
        Protected Overrides Function ShowsButton(b As EditorButton) As Boolean
            Return b.Visible AndAlso Not IsDropButton(b)
        End Function
        Protected Overrides Sub ApplyProperties()
            If Inner Is Nothing Then Return
            MyBase.ApplyProperties()
            Picker.Enabled = Not Properties.ReadOnly
        End Sub
        Private Function KeepsTime() As Boolean
            Dim f = Properties.DateFormat()
            Return f.Contains("H") OrElse f.Contains("h") OrElse f = "G" OrElse f = "g" OrElse f = "F" OrElse f = "f"
        End Function
        Private Sub Picked()
            If Updating > 0 Then Return
            Dim v = Picker.Value
            If Not KeepsTime() Then v = v.Date
            SetEditValue(v, True)
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Dim v = EditValue
            If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then
                Picker.CustomFormat = If(String.IsNullOrEmpty(Properties.NullText), " ", Properties.NullText.Replace("'", ""))
            Else
                Dim d = CDate(v)
                Picker.CustomFormat = Properties.DateFormat()
                If d >= Picker.MinDate AndAlso d <= Picker.MaxDate AndAlso Picker.Value <> d Then Picker.Value = d
            End If
        End Sub
        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String AndAlso IsDate(value) Then value = CDate(value)
                MyBase.EditValue = value
            End Set
        End Property
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsDate(v) Then Return Date.MinValue
                Return CDate(v)
            End Get
            Set(value As Date)
                EditValue = If(value = Date.MinValue, Nothing, CObj(value))
            End Set
        End Property
        Public Property DateTimeOffset As DateTimeOffset
            Get
                Return New DateTimeOffset(DateTime)
            End Get
            Set(value As DateTimeOffset)
                DateTime = value.DateTime
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = If(String.IsNullOrEmpty(value), Nothing, CObj(value))
            End Set
        End Property
        Public Overrides Sub ShowPopup()
            Picker.Focus()
            SendKeys.Send("%{DOWN}")
        End Sub
    End Class

    Public Class TimeEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateInner() As Control
            Dim d As New DateTimePicker() With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True}
            AddHandler d.ValueChanged, Sub() If Updating = 0 Then SetEditValue(d.Value, True)
            Return d
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Dim d = CType(Inner, DateTimePicker)
            If Properties.Mask.EditMask <> "" Then
                d.Format = DateTimePickerFormat.Custom : d.CustomFormat = Properties.Mask.EditMask
            End If
            If IsDate(EditValue) Then
                Dim v = CDate(EditValue)
                If v >= d.MinDate AndAlso v <= d.MaxDate Then d.Value = v
            End If
        End Sub
        Public Property Time As Date
            Get
                Return If(IsDate(EditValue), CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Inner.Text
            End Get
            Set(value As String)
                If IsDate(value) Then EditValue = CDate(value)
            End Set
        End Property
    End Class

    ' A numeric text box with up and down buttons; Value is a Decimal.
    Public Class SpinEdit
        Inherits ButtonEdit
        Private ReadOnly _spinButtons As New EditorButtonCollection
        Public Sub New()
            _spinButtons.Add(New EditorButton(ButtonPredefines.SpinDown) With {.Width = 16})
            _spinButtons.Add(New EditorButton(ButtonPredefines.SpinUp) With {.Width = 16})
            OnPropertiesChangedCore()
            UpdateDisplaySafe()
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property
        Protected Overrides Function ButtonList() As EditorButtonCollection
            Return _spinButtons
        End Function
        Protected Overrides Sub OnEditorButtonClick(b As EditorButton)
            If b.Kind = ButtonPredefines.SpinUp Then DoSpin(True) Else DoSpin(False)
        End Sub
        Private Sub DoSpin(up As Boolean)
            If Properties.ReadOnly Then Return
            Dim e As New SpinEventArgs(up)
            Properties.RaiseSpin(Me, e)
            If e.Handled Then Return
            Value = Clamp(Value + If(up, Properties.Increment, -Properties.Increment))
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Up Then DoSpin(True) : e.Handled = True
            If e.KeyCode = Keys.Down Then DoSpin(False) : e.Handled = True
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim sep = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c OrElse (Properties.IsFloatValue AndAlso (e.KeyChar = "."c OrElse e.KeyChar.ToString() = sep))) Then e.Handled = True
        End Sub
        Private Function Clamp(v As Decimal) As Decimal
            If Properties.MinValue = 0 AndAlso Properties.MaxValue = 0 Then Return v
            Return Math.Min(Math.Max(v, Properties.MinValue), Properties.MaxValue)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then
                If Not Properties.IsFloatValue Then d = Math.Truncate(d)
                Return d
            End If
            Return If(text.Trim() = "", CObj(0D), EditValue)
        End Function
        Protected Overrides Sub OnInnerLeave()
            Dim v = Clamp(Value)
            If v <> Value Then Value = v Else UpdateDisplaySafe()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Dim t = DisplayText
            If Inner.Text <> t Then Inner.Text = t
        End Sub
        Public Overrides ReadOnly Property DisplayText As String
            Get
                If Properties.DisplayFormat.FormatType <> FormatType.None Then Return Properties.GetDisplayText(Value)
                If Properties.Mask.EditMask <> "" Then
                    Try
                        Return Value.ToString(Properties.Mask.EditMask)
                    Catch ex As FormatException
                    End Try
                End If
                Return Value.ToString()
            End Get
        End Property
        Public Overrides Property EditValue As Object
            Get
                Dim v = MyBase.EditValue
                Return If(v Is Nothing, CObj(0D), v)
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not TypeOf value Is Decimal AndAlso IsNumeric(value) Then value = CDec(value)
                MyBase.EditValue = value
            End Set
        End Property
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then Return 0D
                Return CDec(v)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Inner.Text
            End Get
            Set(value As String)
                Dim d As Decimal
                If Decimal.TryParse(value, d) Then EditValue = d Else EditValue = 0D
            End Set
        End Property
        Public Custom Event Spin As SpinEventHandler
            AddHandler(value As SpinEventHandler)
                AddHandler Properties.Spin, value
            End AddHandler
            RemoveHandler(value As SpinEventHandler)
                RemoveHandler Properties.Spin, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As SpinEventArgs)
                Properties.RaiseSpin(sender, e)
            End RaiseEvent
        End Event
    End Class

    Public Class CalcEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCalcEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(text, d) Then Return d
            Return If(text.Trim() = "", CObj(0D), EditValue)
        End Function
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then Return 0D
                Return CDec(v)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class HyperLinkEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            ShowBrowser()
        End Sub
        Public Sub ShowBrowser()
            Dim a As New OpenLinkEventArgs(EditValue)
            Properties.RaiseOpenLink(Me, a)
            If Not a.Handled AndAlso a.EditValue IsNot Nothing Then
                Try
                    Process.Start(Convert.ToString(a.EditValue))
                Catch ex As Exception
                End Try
            End If
        End Sub
        Public Custom Event OpenLink As OpenLinkEventHandler
            AddHandler(value As OpenLinkEventHandler)
                AddHandler Properties.OpenLink, value
            End AddHandler
            RemoveHandler(value As OpenLinkEventHandler)
                RemoveHandler Properties.OpenLink, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As OpenLinkEventArgs)
                Properties.RaiseOpenLink(sender, e)
            End RaiseEvent
        End Event
    End Class

    Public Class CheckEdit
        Inherits BaseEdit
        Private ReadOnly _box As CheckBox
        Public Sub New()
            _box = CreateBox()
            _box.Dock = DockStyle.Fill
            _box.AutoCheck = True
            Controls.Add(_box)
            HookInner(_box)
            AddHandler _box.CheckStateChanged, Sub()
                                                   If Updating > 0 Then Return
                                                   Dim p = Properties
                                                   Dim v = If(_box.CheckState = CheckState.Indeterminate, p.ValueGrayed, If(_box.Checked, p.ValueChecked, p.ValueUnchecked))
                                                   SetEditValue(v, True)
                                               End Sub
            MyBase.EditValue = False
            OnPropertiesChangedCore()
        End Sub
        Protected Overridable Function CreateBox() As CheckBox
            Return New CheckBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property FocusTarget As Control
            Get
                Return _box
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            If _box Is Nothing Then Return
            _box.Text = Properties.Caption
            _box.AutoCheck = Not Properties.ReadOnly
            _box.ThreeState = Properties.AllowGrayed
            _box.CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            If Properties.CheckStyle = CheckStyles.Radio Then _box.Appearance = System.Windows.Forms.Appearance.Normal
        End Sub
        ' The caption takes Properties.Appearance's fore colour where UseForeColor is set, as in DevExpress.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            If Properties.Appearance.Options.UseForeColor Then _box.ForeColor = Properties.Appearance.ForeColor
            MyBase.OnHandleCreated(e)
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If _box Is Nothing Then Return
            Dim v = EditValue
            Dim state = If(Properties.AllowGrayed AndAlso (v Is Nothing OrElse IsDBNull(v)), CheckState.Indeterminate, If(Properties.IsCheckedValue(v), CheckState.Checked, CheckState.Unchecked))
            If _box.CheckState <> state Then _box.CheckState = state
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            Properties.RaiseCheckedChanged(Me)
            If Properties.RadioGroupIndex >= 0 AndAlso Checked AndAlso Parent IsNot Nothing Then
                For Each c In Parent.Controls.OfType(Of CheckEdit)()
                    If c IsNot Me AndAlso c.Properties.RadioGroupIndex = Properties.RadioGroupIndex Then c.Checked = False
                Next
            End If
        End Sub
        Public Property Checked As Boolean
            Get
                Return Properties.IsCheckedValue(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return _box.CheckState
            End Get
            Set(value As CheckState)
                Select Case value
                    Case CheckState.Checked : EditValue = Properties.ValueChecked
                    Case CheckState.Unchecked : EditValue = Properties.ValueUnchecked
                    Case Else : EditValue = Properties.ValueGrayed
                End Select
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
        Public Custom Event CheckedChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.CheckedChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.CheckedChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseCheckedChanged(sender)
            End RaiseEvent
        End Event
        Public Custom Event CheckStateChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.CheckStateChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.CheckStateChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
            End RaiseEvent
        End Event
        Public Sub Toggle()
            Checked = Not Checked
        End Sub
    End Class

    Public Class ToggleSwitch
        Inherits CheckEdit
        Protected Overrides Function CreateBox() As CheckBox
            Return New CheckBox() With {.Appearance = System.Windows.Forms.Appearance.Button, .TextAlign = ContentAlignment.MiddleCenter}
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return CType(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            UpdateCaption()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            MyBase.UpdateDisplay()
            UpdateCaption()
        End Sub
        Private Sub UpdateCaption()
            Dim b = TryCast(FocusTarget, CheckBox)
            If b IsNot Nothing AndAlso TypeOf MyBase.Properties Is RepositoryItemToggleSwitch Then b.Text = If(IsOn, Properties.OnText, Properties.OffText)
        End Sub
        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
        Public Custom Event Toggled As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.CheckedChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.CheckedChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
            End RaiseEvent
        End Event
    End Class

    ' Radio buttons for Properties.Items; EditValue is the chosen item's Value.
    Public Class RadioGroup
        Inherits BaseEdit
        Private ReadOnly _panel As FlowLayoutPanel
        Private _index As Integer = -1 ' the item chosen last, as items may share a value (Nothing)
        Public Sub New()
            _panel = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = True}
            Controls.Add(_panel)
            OnPropertiesChangedCore()
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            If _panel Is Nothing Then Return
            _panel.Controls.Clear()
            Dim n = Properties.Items.Count
            If n = 0 Then Return
            ' Columns = 0: as many rows as fit the height at one item (text and a little room) each, the items in as few columns as that needs.
            Dim fit = Properties.Columns <= 0 AndAlso Properties.ItemsLayout <> RadioGroupItemsLayout.Flow
            Dim cols = If(Properties.Columns > 0, Properties.Columns, If(fit, CInt(Math.Ceiling(n / Math.Max(1, (Height - 4) \ (Font.Height + 6)))), n))
            Dim rows = CInt(Math.Ceiling(n / cols))
            Dim w = Math.Max(40, (Width - 4) \ cols - If(fit, 0, 6))
            Dim h = If(fit, (Height - 4) \ rows, Math.Max(18, (Height - 4) \ rows - 6))
            For i = 0 To n - 1
                Dim idx = i
                Dim it = Properties.Items(i)
                Dim rb As New RadioButton() With {.Text = it.Description, .Enabled = it.Enabled AndAlso Not Properties.ReadOnly, .AutoSize = Properties.ItemsLayout = RadioGroupItemsLayout.Flow, .Size = New Size(w, h), .Margin = If(fit, Padding.Empty, New Padding(3)), .Tag = idx}
                AddHandler rb.CheckedChanged, Sub(s, e)
                                                  If Updating = 0 AndAlso CType(s, RadioButton).Checked Then
                                                      _index = idx
                                                      If SetEditValue(Properties.Items(idx).Value, False) Then Properties.RaiseSelectedIndexChanged(Me)
                                                  End If
                                              End Sub
                HookInner(rb)
                _panel.Controls.Add(rb)
            Next
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            OnPropertiesChangedCore()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If _panel Is Nothing Then Return
            Dim sel = SelectedIndex
            For Each rb As RadioButton In _panel.Controls
                rb.Checked = (CInt(rb.Tag) = sel)
            Next
        End Sub
        Public Property SelectedIndex As Integer
            Get
                If _index >= 0 AndAlso _index < Properties.Items.Count AndAlso Object.Equals(Properties.Items(_index).Value, EditValue) Then Return _index
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                _index = value
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    If SetEditValue(Properties.Items(value).Value, True) Then Properties.RaiseSelectedIndexChanged(Me)
                Else
                    If SetEditValue(Nothing, True) Then Properties.RaiseSelectedIndexChanged(Me)
                End If
            End Set
        End Property
        Public Custom Event SelectedIndexChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedIndexChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedIndexChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseSelectedIndexChanged(sender)
            End RaiseEvent
        End Event
    End Class

    ' Shows an image; EditValue is the Image or its bytes (PictureStoreMode.ByteArray).
    Public Class PictureEdit
        Inherits BaseEdit
        Private ReadOnly _pic As PictureBox
        Public Sub New()
            _pic = New PictureBox() With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
            Controls.Add(_pic)
            HookInner(_pic)
            Dim menu As New ContextMenuStrip()
            menu.Items.Add("Load...", Nothing, Sub() LoadImage())
            menu.Items.Add("Clear", Nothing, Sub() If Not Properties.ReadOnly Then SetEditValue(Nothing, True))
            _pic.ContextMenuStrip = menu
            OnPropertiesChangedCore()
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            If _pic Is Nothing Then Return
            Select Case Properties.SizeMode
                Case PictureSizeMode.Clip : _pic.SizeMode = PictureBoxSizeMode.Normal
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : _pic.SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : _pic.SizeMode = PictureBoxSizeMode.Zoom
            End Select
            _pic.ContextMenuStrip.Enabled = Properties.ShowMenu
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If _pic Is Nothing Then Return
            _pic.Image = ToImage(EditValue)
        End Sub
        Private Shared Function ToImage(v As Object) As Image
            If TypeOf v Is Image Then Return CType(v, Image)
            If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 0 Then
                Try
                    Using ms As New IO.MemoryStream(CType(v, Byte()))
                        Return New Bitmap(Image.FromStream(ms))
                    End Using
                Catch ex As ArgumentException
                End Try
            End If
            Return Nothing
        End Function
        Public Property Image As Image
            Get
                Return _pic.Image
            End Get
            Set(value As Image)
                Dim asBytes = Properties.PictureStoreMode = PictureStoreMode.ByteArray OrElse
                    (Properties.PictureStoreMode = PictureStoreMode.Default AndAlso (TypeOf EditValue Is Byte() OrElse IsDBNull(EditValue)))
                If asBytes AndAlso value IsNot Nothing Then
                    Using ms As New IO.MemoryStream()
                        value.Save(ms, If(value.RawFormat.Guid = Imaging.ImageFormat.MemoryBmp.Guid, Imaging.ImageFormat.Png, value.RawFormat))
                        EditValue = ms.ToArray()
                    End Using
                Else
                    EditValue = value
                End If
            End Set
        End Property
        Public Sub LoadImage()
            If Properties.ReadOnly Then Return
            Using d As New OpenFileDialog() With {.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif|All files|*.*"}
                If d.ShowDialog(Me) = DialogResult.OK Then
                    Using img = Image.FromFile(d.FileName)
                        Me.Image = New Bitmap(img)
                    End Using
                End If
            End Using
        End Sub
        Public Sub CopyImage()
            If _pic.Image IsNot Nothing Then Clipboard.SetImage(_pic.Image)
        End Sub
        Public Sub PasteImage()
            If Clipboard.ContainsImage() Then Me.Image = Clipboard.GetImage()
        End Sub
        Public Sub ClearImage()
            EditValue = Nothing
        End Sub
        Public Property SvgImage As Object
    End Class

    Public Class ProgressBarControl
        Inherits BaseEdit
        Protected ReadOnly Bar As ProgressBar
        Public Sub New()
            Bar = New ProgressBar() With {.Dock = DockStyle.Fill}
            Controls.Add(Bar)
            MyBase.EditValue = 0
            OnPropertiesChangedCore()
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            If Bar Is Nothing Then Return
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            Bar.Maximum = Properties.Maximum
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Bar Is Nothing Then Return
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Position))
        End Sub
        Public Property Position As Integer
            Get
                Dim v = EditValue
                Return If(v IsNot Nothing AndAlso IsNumeric(v), CInt(v), 0)
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property
        Public Property ShowProgressInTaskBar As Boolean
        Public Sub PerformStep()
            Position = Math.Min(Properties.Maximum, Position + Properties.Step)
        End Sub
        Public Sub Increment(value As Integer)
            Position = Math.Min(Properties.Maximum, Position + value)
        End Sub
        Public Sub Decrement(value As Integer)
            Position = Math.Max(Properties.Minimum, Position - value)
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits BaseEdit
        Public Sub New()
            Controls.Add(New ProgressBar() With {.Dock = DockStyle.Fill, .Style = ProgressBarStyle.Marquee})
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property
        Public Overrides Property Text As String
            Get
                Return Convert.ToString(EditValue)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class TrackBarControl
        Inherits BaseEdit
        Protected ReadOnly Bar As TrackBar
        Public Sub New()
            Bar = New TrackBar() With {.Dock = DockStyle.Fill}
            Controls.Add(Bar)
            HookInner(Bar)
            AddHandler Bar.ValueChanged, Sub()
                                             If Updating > 0 Then Return
                                             If SetEditValue(Bar.Value, False) Then Properties.RaiseValueChanged(Me)
                                         End Sub
            MyBase.EditValue = 0
            OnPropertiesChangedCore()
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTrackBar()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return CType(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            If Bar Is Nothing Then Return
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            Bar.Maximum = Properties.Maximum
            Bar.SmallChange = Properties.SmallChange : Bar.LargeChange = Properties.LargeChange
            Bar.Orientation = Properties.Orientation
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Bar Is Nothing Then Return
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Value))
        End Sub
        Public Property Value As Integer
            Get
                Dim v = EditValue
                Return If(v IsNot Nothing AndAlso IsNumeric(v), CInt(v), 0)
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property
        Public Custom Event ValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.ValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.ValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseValueChanged(sender)
            End RaiseEvent
        End Event
    End Class

    Public Class ZoomTrackBarControl
        Inherits TrackBarControl
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemZoomTrackBar()
        End Function
    End Class

    ' A drop-down of check boxes; EditValue is the checked values joined by the separator.
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides Function CreatePopupControl() As Control
            Dim l As New CheckedListBox() With {.CheckOnClick = True, .Size = New Size(Math.Max(Width, 150), 150)}
            For Each it As CheckedListBoxItem In Properties.Items
                l.Items.Add(it, it.CheckState = CheckState.Checked)
            Next
            AddHandler l.ItemCheck, Sub(s, e) CType(l.Items(e.Index), CheckedListBoxItem).CheckState = e.NewValue
            Return l
        End Function
        Protected Overrides Function PopupValue(c As Control) As Object
            Return String.Join(Properties.SeparatorChar & " ", Properties.Items.GetCheckedValues().Select(Function(v) Convert.ToString(v)))
        End Function
        Public Sub CheckAll()
            For Each it As CheckedListBoxItem In Properties.Items
                it.CheckState = CheckState.Checked
            Next
            EditValue = PopupValue(Nothing)
        End Sub
        Public Sub SetEditValue(value As Object)
            EditValue = value
        End Sub
    End Class
End Namespace
