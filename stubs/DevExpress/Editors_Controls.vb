' Stand-in for DevExpress.XtraEditors.Controls and .Mask (not available here): editor buttons, items, event args and enums.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls
    ''' <summary>
    ''' Editor enums, event delegates and event-argument classes are plain data holders whose
    ''' constructors copy their arguments into properties. EditorButtonCollection sets each button's
    ''' Owner when the button is inserted and clears it when the button is removed. Through that
    ''' Owner link, a button reports its own changes as the collection's Friend CollectionChanged
    ''' event. ComboBoxItemCollection adds a BeginUpdate/EndUpdate counter so that batched adds
    ''' raise that event once, when the counter returns to zero. The combo, radio and checked-list
    ''' item classes only hold a value, a description and an optional image index or check state.
    ''' </summary>
    Public Enum ButtonPredefines
        Glyph = 0
        Close
        Right
        Left
        Up
        Down
        Ok
        Plus
        Minus
        Redo
        Undo
        Delete
        Ellipsis
        Combo
        DropDown
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Search
        Clear
        Separator
    End Enum
    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum
    Public Enum TextEditStyles
        Standard
        HideTextEditor
        DisableTextEditor
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum
    Public Enum PictureStoreMode
        [Default]
        [Object]
        ByteArray
        Image
    End Enum
    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum
    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum
    Public Enum CheckStyles
        Standard
        Radio
        UserDefined
        Style1
        Style2
        Style3
        Style4
        Style5
        Style6
        Style7
        Style8
        Style9
        Style10
        Style11
        Style12
        Style13
        Style14
        Style15
        Style16
    End Enum
    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum
    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
        AutoSearch
    End Enum
    Public Enum PopupFilterMode
        [Default]
        StartsWith
        Contains
    End Enum
    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum
    Public Enum TextEditAutoCompleteMode
        None
        Suggest
        Append
        SuggestAppend
    End Enum
    Public Enum ButtonsStyle
        [Default]
        Flat
        HotFlat
        Office2003
        Simple
        Style3D
        UltraFlat
    End Enum

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)
    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)
    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)
    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)
    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)
    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)
    Public Delegate Sub SpinEventHandler(sender As Object, e As SpinEventArgs)
    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)
    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)
    Public Delegate Sub ItemCheckingEventHandler(sender As Object, e As ItemCheckingEventArgs)
    Public Delegate Sub ListChangedEventHandler(sender As Object, e As ListChangedEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, text As String)
            Me.Value = value : Me.DisplayText = text
        End Sub
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(value As Object, accept As Boolean)
            Me.Value = value : Me.AcceptValue = accept
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean
        Public Property CloseMode As PopupCloseMode
    End Class

    Public Enum PopupCloseMode
        Normal
        Cancel
        Immediate
        CloseUpKey
        ButtonClick
    End Enum

    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Sub New(mode As PopupCloseMode)
            CloseMode = mode
        End Sub
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class

    Public Class ProcessNewValueEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            DisplayValue = value
        End Sub
        Public Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class

    Public Class SpinEventArgs
        Inherits EventArgs
        Public Sub New(isUp As Boolean)
            Me.IsSpinUp = isUp
        End Sub
        Public ReadOnly Property IsSpinUp As Boolean
        Public Property Handled As Boolean
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As Object)
            EditValue = link
        End Sub
        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

    Public Class ItemCheckingEventArgs
        Inherits CancelEventArgs
        Public Sub New(index As Integer, newValue As CheckState, oldValue As CheckState)
            Me.Index = index : Me.NewValue = newValue : Me.OldValue = oldValue
        End Sub
        Public ReadOnly Property Index As Integer
        Public Property NewValue As CheckState
        Public ReadOnly Property OldValue As CheckState
    End Class

    ' A button of a ButtonEdit. The designer passes its settings positionally; they are read by type.
    Public Class EditorButton
        Friend Owner As EditorButtonCollection
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Real EditorButton constructors take their settings at fixed positions, but this one
        ''' sorts them by type. The first String becomes Caption and the last String becomes ToolTip
        ''' when there are two or more, so a String tag placed last ends up as ToolTip. The last
        ''' Integer wins as Width. The first three Booleans fill Enabled, Visible and IsLeft in that
        ''' order, and any further Booleans are dropped. Only the first AppearanceObject is kept,
        ''' and Nothing or other types are skipped. Example: (Ellipsis, "Go", 30, True, False,
        ''' False, "tip") gives Caption "Go", Width 30, Enabled True, Visible False, IsLeft False
        ''' and ToolTip "tip".
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, ParamArray args() As Object)
            Me.Kind = kind
            Dim bools As New List(Of Boolean), strs As New List(Of String)
            For Each a In args
                If TypeOf a Is String Then
                    strs.Add(CStr(a))
                ElseIf TypeOf a Is Integer Then
                    Width = CInt(a)
                ElseIf TypeOf a Is Boolean Then
                    bools.Add(CBool(a))
                ElseIf TypeOf a Is Image Then
                    ImageOptions.Image = CType(a, Image)
                ElseIf TypeOf a Is ImageLocation Then
                    ImageOptions.Location = CType(a, ImageLocation)
                ElseIf TypeOf a Is KeyShortcut Then
                    Shortcut = CType(a, KeyShortcut)
                ElseIf TypeOf a Is SuperToolTip Then
                    SuperTip = CType(a, SuperToolTip)
                ElseIf TypeOf a Is AppearanceObject AndAlso Appearance Is Nothing Then
                    Appearance = CType(a, AppearanceObject)
                End If
            Next
            If strs.Count > 0 Then Caption = strs(0)
            If strs.Count > 1 Then ToolTip = strs(strs.Count - 1)
            If bools.Count > 0 Then Enabled = bools(0)
            If bools.Count > 1 Then Visible = bools(1)
            If bools.Count > 2 Then IsLeft = bools(2)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Private _kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : Changed()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Changed()
            End Set
        End Property
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As New EditorButtonImageOptions
        Public Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value : Changed()
            End Set
        End Property
        Public Property IsDefaultButton As Boolean
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.IndexOf(Me))
            End Get
        End Property
        ''' <summary>
        ''' Only the Kind, Caption, Visible, Enabled and Image setters call this. Setting Width,
        ''' IsLeft, ToolTip, Appearance or ImageOptions.Image directly raises no CollectionChanged
        ''' in this stub, whereas the real EditorButton reports such changes to its owner.
        ''' </summary>
        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.RaiseChanged()
        End Sub
    End Class

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property Location As ImageLocation = ImageLocation.MiddleCenter
        Public Property SvgImage As Object
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class EditorButtonCollection
        Inherits CollectionBase
        Friend Event CollectionChanged As EventHandler
        Friend Sub RaiseChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As EditorButton
            Get
                Return CType(List(index), EditorButton)
            End Get
        End Property
        ' The button an editor starts with; the first buttons added by the caller replace it.
        Friend Sub AddDefault(button As EditorButton)
            List.Add(button)
            _default = button
        End Sub
        Private _default As EditorButton
        Private Sub DropDefault()
            If _default IsNot Nothing Then List.Remove(_default)
            _default = Nothing
        End Sub
        Public Function Add(button As EditorButton) As Integer
            DropDefault()
            Return List.Add(button)
        End Function
        Public Sub AddRange(buttons As EditorButton())
            DropDefault()
            For Each b In buttons
                List.Add(b)
            Next
        End Sub
        Public Sub Insert(index As Integer, button As EditorButton)
            List.Insert(index, button)
        End Sub
        Public Sub Remove(button As EditorButton)
            List.Remove(button)
        End Sub
        Public Function IndexOf(button As EditorButton) As Integer
            Return List.IndexOf(button)
        End Function
        Public Function Contains(button As EditorButton) As Boolean
            Return List.Contains(button)
        End Function
        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            CType(value, EditorButton).Owner = Me : RaiseChanged()
        End Sub
        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            CType(value, EditorButton).Owner = Nothing : RaiseChanged()
        End Sub
        Protected Overrides Sub OnClearComplete()
            _default = Nothing
            RaiseChanged()
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer)
            Me.FieldName = fieldName : Caption = fieldName : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, width As Integer, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder
        End Sub
        ''' <summary>
        ''' allowSort is accepted and then ignored, because this stub has no AllowSort property,
        ''' unlike the real LookUpColumnInfo.
        ''' </summary>
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, sortOrder)
        End Sub
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits CollectionBase
        Default Public ReadOnly Property Item(index As Integer) As LookUpColumnInfo
            Get
                Return CType(List(index), LookUpColumnInfo)
            End Get
        End Property
        Default Public ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                For Each c As LookUpColumnInfo In List
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
        Public Function Add(column As LookUpColumnInfo) As Integer
            Return List.Add(column)
        End Function
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                List.Add(c)
            Next
        End Sub
        Public Sub Remove(column As LookUpColumnInfo)
            List.Remove(column)
        End Sub
        Public ReadOnly Property VisibleCount As Integer
            Get
                Return List.Cast(Of LookUpColumnInfo)().Count(Function(c) c.Visible)
            End Get
        End Property
    End Class

    Public Class ComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

    ' Items of a ComboBoxEdit: any objects, shown by their text.
    Public Class ComboBoxItemCollection
        Inherits CollectionBase
        Friend Event CollectionChanged As EventHandler
        Private _updating As Integer
        Default Public Property Item(index As Integer) As Object
            Get
                Return List(index)
            End Get
            Set(value As Object)
                List(index) = value
            End Set
        End Property
        Public Function Add(item As Object) As Integer
            Return List.Add(item)
        End Function
        Public Sub AddRange(items As Object())
            BeginUpdate()
            For Each i In items
                List.Add(i)
            Next
            EndUpdate()
        End Sub
        Public Sub AddRange(items As ICollection)
            BeginUpdate()
            For Each i In items
                List.Add(i)
            Next
            EndUpdate()
        End Sub
        Public Sub Insert(index As Integer, item As Object)
            List.Insert(index, item)
        End Sub
        Public Sub Remove(item As Object)
            List.Remove(item)
        End Sub
        Public Function IndexOf(item As Object) As Integer
            Return List.IndexOf(item)
        End Function
        Public Function Contains(item As Object) As Boolean
            Return List.Contains(item)
        End Function
        Public Sub BeginUpdate()
            _updating += 1
        End Sub
        Public Sub EndUpdate()
            _updating -= 1 : Changed()
        End Sub
        Private Sub Changed()
            If _updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            Changed()
        End Sub
        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            Changed()
        End Sub
        Protected Overrides Sub OnSetComplete(index As Integer, oldValue As Object, newValue As Object)
            Changed()
        End Sub
        Protected Overrides Sub OnClearComplete()
            Changed()
        End Sub
    End Class

    Public Class ImageComboBoxItem
        Inherits ComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description : Me.Value = value : Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String, value As Object)
            Me.New(description, value, -1)
        End Sub
        Public Sub New(description As String, imageIndex As Integer)
            Me.New(description, description, imageIndex)
        End Sub
        Public Sub New(description As String)
            Me.New(description, description, -1)
        End Sub
        Public Property Description As String = ""
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(Description), Convert.ToString(Value), Description)
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ComboBoxItemCollection
        Public Overloads Sub AddRange(items As ImageComboBoxItem())
            AddRange(CType(items, Object()))
        End Sub
        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub
        Public Function GetItem(value As Object) As ImageComboBoxItem
            For Each i As ImageComboBoxItem In List
                If Object.Equals(i.Value, value) OrElse (i.Value IsNot Nothing AndAlso value IsNot Nothing AndAlso i.Value.ToString() = value.ToString()) Then Return i
            Next
            Return Nothing
        End Function
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description) : Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class

    Public Class RadioGroupItemCollection
        Inherits CollectionBase
        Friend Event CollectionChanged As EventHandler
        Default Public ReadOnly Property Item(index As Integer) As RadioGroupItem
            Get
                Return CType(List(index), RadioGroupItem)
            End Get
        End Property
        Public Function Add(item As RadioGroupItem) As Integer
            Return List.Add(item)
        End Function
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                List.Add(i)
            Next
        End Sub
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To List.Count - 1
                If Object.Equals(Item(i).Value, value) OrElse Convert.ToString(Item(i).Value) = Convert.ToString(value) AndAlso value IsNot Nothing Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnClearComplete()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : CheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, state As CheckState)
            Me.Value = value : Me.Description = description : CheckState = state
        End Sub
        Public Sub New(value As Object, description As String, state As CheckState, enabled As Boolean)
            Me.New(value, description, state) : Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(Description), Convert.ToString(Value), Description)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        DateOnly
        TimeOnly
        TimeSpan
    End Enum
    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property PlaceHolder As Char = "_"c
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As Globalization.CultureInfo
    End Class
End Namespace
