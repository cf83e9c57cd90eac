' Stand-in for DevExpress.XtraEditors.Repository (not available here): editor settings shared by editors, grid cells and bar items.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository
    Public Enum ScrollThumbStyle
        [Default]
        Bar
        ArrowDownRight
        Rectangle
        Circle
    End Enum

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Friend OwnerEdit As BaseEdit
        Private _readOnly As Boolean
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property BorderStyle As BorderStyles
        Public Property ExportMode As Object
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property EditValueChangedDelay As Integer
        Public Property NullText As String = ""
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property UseReadOnlyAppearance As Boolean = True
        Public Property ContextImage As Image
        Public ReadOnly Property ContextImageOptions As New ContextImageOptions
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Public Event FormatEditValue As ConvertEditValueEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event MouseDown As MouseEventHandler

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Friend Sub RaiseCustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs)
            RaiseEvent CustomDisplayText(sender, e)
        End Sub
        Friend Sub RaiseParseEditValue(sender As Object, e As ConvertEditValueEventArgs)
            RaiseEvent ParseEditValue(sender, e)
        End Sub
        Friend Sub RaiseFormatEditValue(sender As Object, e As ConvertEditValueEventArgs)
            RaiseEvent FormatEditValue(sender, e)
        End Sub
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Friend Sub RaiseKeyUp(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub
        Friend Sub RaiseEnter(sender As Object, e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub
        Friend Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub
        Friend Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Friend Sub RaiseMouseDown(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub

        ' Tells the editor that shows these settings to refresh itself.
        Protected Sub OnPropertiesChanged()
            If OwnerEdit IsNot Nothing Then OwnerEdit.OnPropertiesChangedCore()
        End Sub

        ' Creates an editor that uses these settings (grid cells and bar items host it).
        Public Overridable Function CreateEditor() As BaseEdit
            Dim e As New TextEdit()
            e.SetProperties(Me)
            Return e
        End Function

        ''' <summary>
        ''' EditorTypeName is declared only here, so every repository item type in this stub reports
        ''' "TextEdit". In DevExpress, each type returns the name of its own editor, such as
        ''' "ButtonEdit" or "DateEdit".
        ''' </summary>
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property

        ' The text shown for a value (grid cells use it).
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return GetDisplayText(DisplayFormat, editValue)
        End Function
        Public Overridable Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim text As String
            If editValue Is Nothing OrElse IsDBNull(editValue) Then
                text = ""
            ElseIf format IsNot Nothing AndAlso format.FormatType <> FormatType.None Then
                text = format.GetDisplayText(editValue)
            Else
                text = FormatDefault(editValue)
            End If
            Dim e As New CustomDisplayTextEventArgs(editValue, text)
            RaiseEvent CustomDisplayText(If(CObj(OwnerEdit), Me), e)
            Return e.DisplayText
        End Function
        Protected Overridable Function FormatDefault(value As Object) As String
            Return Convert.ToString(value)
        End Function

        ''' <summary>
        ''' Assign copies only ReadOnly, NullText, AutoHeight and the two format settings. It sets
        ''' ReadOnly through the field, so no refresh reaches the owner. In DevExpress, Assign
        ''' copies the item's full settings, appearances included.
        ''' </summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing Then Return
            _readOnly = item.ReadOnly : NullText = item.NullText : AutoHeight = item.AutoHeight
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
        ''' <summary>
        ''' BeginUpdate does nothing in this stub. Each setter called before EndUpdate still
        ''' refreshes the owner at once, and EndUpdate then refreshes once more. In DevExpress,
        ''' BeginUpdate holds those refreshes back until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class ContextImageOptions
        Public Property Image As Image
        Public Property Alignment As Object
        Public Property SvgImage As Object
    End Class

    Public Class RepositoryItemCollection
        Inherits CollectionBase
        Default Public ReadOnly Property Item(index As Integer) As RepositoryItem
            Get
                Return CType(List(index), RepositoryItem)
            End Get
        End Property
        Public Function Add(item As RepositoryItem) As Integer
            Return List.Add(item)
        End Function
        Public Function Add(editorTypeName As String) As RepositoryItem
            Dim t = GetType(RepositoryItem).Assembly.GetType("DevExpress.XtraEditors.Repository.RepositoryItem" & editorTypeName.Replace("Edit", "Edit"))
            Dim item = CType(Activator.CreateInstance(If(t, GetType(RepositoryItemTextEdit))), RepositoryItem)
            List.Add(item)
            Return item
        End Function
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                If Not List.Contains(i) Then List.Add(i)
            Next
        End Sub
        Public Sub Remove(item As RepositoryItem)
            List.Remove(item)
        End Sub
        Public Function Contains(item As RepositoryItem) As Boolean
            Return List.Contains(item)
        End Function
    End Class

    Public Class PersistentRepository
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Items As New RepositoryItemCollection
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _passwordChar As Char = ChrW(0)
        Private _useSystemPasswordChar As Boolean
        Private _casing As CharacterCasing = CharacterCasing.Normal
        Public ReadOnly Property Mask As New MaskProperties
        Public Property MaskSettings As Object
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowNullValuePromptWhenFocused As Boolean
        Public Property ValidateOnEnterKey As Boolean
        Public Property HideSelection As Boolean = True
        Public Property AutoComplete As Object
        Public Property XlsxFormatString As String = ""
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OnPropertiesChanged()
            End Set
        End Property
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New TextEdit()
            e.SetProperties(Me)
            Return e
        End Function
        Protected Overrides Function FormatDefault(value As Object) As String
            If Mask.MaskType = MaskType.Numeric AndAlso Mask.UseMaskAsDisplayFormat AndAlso Mask.EditMask <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(Mask.EditMask, Nothing)
                Catch ex As FormatException
                End Try
            End If
            If TypeOf value Is Date AndAlso Mask.EditMask <> "" Then
                Try
                    Return CDate(value).ToString(Mask.EditMask)
                Catch ex As FormatException
                End Try
            End If
            Return MyBase.FormatDefault(value)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
            Buttons.AddDefault(New EditorButton(ButtonPredefines.Ellipsis))
        End Sub
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Property ButtonsBorderStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value : OnPropertiesChanged()
            End Set
        End Property
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Friend Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ButtonEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
            Buttons.AddDefault(New EditorButton(ButtonPredefines.Combo))
        End Sub
        Public Property ShowPopupShadow As Boolean = True
        Public Property PopupSizeable As Boolean = True
        Public Property PopupFormSize As Size
        Public Property PopupFormMinSize As Size
        Public Property PopupWidth As Integer
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Property ShowDropDown As ShowDropDown
        Public Property ImmediatePopup As Boolean
        Public Property ActionButtonIndex As Integer
        Public Property PopupBorderStyle As Object
        Public Property ShowPopupCloseButton As Boolean = True
        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler
        Friend Sub RaisePopup(sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Friend Function RaiseQueryPopUp(sender As Object) As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent QueryPopUp(sender, e)
            Return Not e.Cancel
        End Function
        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
        Friend Sub RaiseClosed(sender As Object)
            RaiseEvent Closed(sender, New ClosedEventArgs(PopupCloseMode.Normal))
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Private _sorted As Boolean
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public Overridable ReadOnly Property Items As ComboBoxItemCollection = CreateItems()
        Protected Overridable Function CreateItems() As ComboBoxItemCollection
            Return New ComboBoxItemCollection()
        End Function
        Public Property DropDownRows As Integer = 7
        Public Property CycleOnDblClick As Boolean = True
        Public Property UseCtrlScroll As Boolean
        Public Property HighlightedItemStyle As Object
        Public Property AutoComplete As Boolean = True
        Public Property Sorted As Boolean
            Get
                Return _sorted
            End Get
            Set(value As Boolean)
                _sorted = value : OnPropertiesChanged()
            End Set
        End Property
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Event DrawItem As EventHandler
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ComboBoxEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Shadows ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                Return CType(MyBase.Items, ImageComboBoxItemCollection)
            End Get
        End Property
        Protected Overrides Function CreateItems() As ComboBoxItemCollection
            Return New ImageComboBoxItemCollection()
        End Function
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ImageComboBoxEdit()
            e.SetProperties(Me)
            Return e
        End Function
        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim item = Items.GetItem(editValue)
            If item IsNot Nothing Then Return item.Description
            Return MyBase.GetDisplayText(format, editValue)
        End Function
    End Class

    ''' <summary>
    ''' With no CreateEditor of its own, this item creates a ComboBoxEdit in this stub, while
    ''' DevExpress creates an MRUEdit.
    ''' </summary>
    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public Property CalendarView As Object
        Public Property ShowToday As Boolean = True
        Public Property ShowClear As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue
        Public Property DateOnError As Object
        Public Property AllowNullInput As DefaultBoolean
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Sunday
        Public Property TodayDate As Date = Date.Today
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New DateEdit()
            e.SetProperties(Me)
            Return e
        End Function
        Friend Function DateFormat() As String
            If DisplayFormat.FormatType = FormatType.DateTime AndAlso DisplayFormat.FormatString <> "" Then Return DisplayFormat.FormatString
            If Mask.EditMask <> "" AndAlso (Mask.MaskType = MaskType.DateTime OrElse Mask.MaskType = MaskType.DateTimeAdvancingCaret OrElse Mask.MaskType = MaskType.None) Then Return Mask.EditMask
            Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        End Function
        Protected Overrides Function FormatDefault(value As Object) As String
            If TypeOf value Is Date Then
                Try
                    Return CDate(value).ToString(DateFormat())
                Catch ex As FormatException
                End Try
            End If
            Return MyBase.FormatDefault(value)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
        End Sub
        Public Property TimeEditStyle As Object
        Public Property TouchUIMinuteIncrement As Integer = 1
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New TimeEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Decimal, _max As Decimal, _isFloat As Boolean = True, _increment As Decimal = 1
        ''' <summary>
        ''' The Buttons collection is left empty here. In DevExpress, a spin edit's properties hold
        ''' a spin button by default.
        ''' </summary>
        Public Sub New()
            Buttons.Clear()
        End Sub
        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property IsFloatValue As Boolean
            Get
                Return _isFloat
            End Get
            Set(value As Boolean)
                _isFloat = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Increment As Decimal
            Get
                Return _increment
            End Get
            Set(value As Decimal)
                _increment = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property SpinStyle As Object
        Public Property AllowNullInput As DefaultBoolean
        Public Event Spin As SpinEventHandler
        Friend Sub RaiseSpin(sender As Object, e As SpinEventArgs)
            RaiseEvent Spin(sender, e)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New SpinEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
        Public Property ShowCloseButton As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CalcEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New MemoEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property ShowIcon As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New MemoExEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
        Public Property NullStyle As Object
        Public Property GlyphAlignment As HorzAlignment
        Public Property GlyphVAlignment As VertAlignment
        Public Property AllowGrayed As Boolean
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property RadioGroupIndex As Integer = -1
        Public Property Images As Object
        Public Property ImageIndexChecked As Integer = -1
        Public Property ImageIndexUnchecked As Integer = -1
        Public Property ImageIndexGrayed As Integer = -1
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
        Public ReadOnly Property CheckBoxOptions As New CheckBoxOptions
        Public Property FullFocusRect As Boolean
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Friend Sub RaiseCheckedChanged(sender As Object)
            RaiseEvent CheckedChanged(sender, EventArgs.Empty)
            RaiseEvent CheckStateChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CheckEdit()
            e.SetProperties(Me)
            Return e
        End Function
        Friend Function IsCheckedValue(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If Object.Equals(value, ValueChecked) Then Return True
            If Object.Equals(value, ValueUnchecked) Then Return False
            If TypeOf ValueChecked Is Boolean Then
                Try
                    Return CBool(value)
                Catch ex As InvalidCastException
                    Return False
                End Try
            End If
            Return Convert.ToString(value) = Convert.ToString(ValueChecked)
        End Function
        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Return If(IsCheckedValue(editValue), "Checked", "Unchecked")
        End Function
    End Class

    Public Class CheckBoxOptions
        Public Property Style As CheckStyles
        Public Property SvgColorChecked As Color
        Public Property SvgColorUnchecked As Color
        Public Property SvgImageSize As Size
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
        Public Property ShowText As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ToggleSwitch()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer
        Public Property ItemsLayout As RadioGroupItemsLayout
        Public Property ItemHorzAlignment As RadioItemHorzAlignment
        Public Property GlyphAlignment As HorzAlignment
        Public Property EnableFocusRect As Boolean
        Public Event SelectedIndexChanged As EventHandler
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New RadioGroup()
            e.SetProperties(Me)
            Return e
        End Function
        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            Return If(i >= 0, Items(i).Description, MyBase.GetDisplayText(format, editValue))
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PictureStoreMode As PictureStoreMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Property ShowMenu As Boolean = True
        Public Property ShowEditMenuItem As DefaultBoolean
        Public Property ZoomAccelerationFactor As Double = 1
        Public Property ZoomPercent As Double = 100
        Public Property AllowZoom As DefaultBoolean
        Public Property AllowScrollViaMouseDrag As Boolean
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property PictureInterpolationMode As Drawing2D.InterpolationMode
        Public Property CustomHeight As Integer
        Public Property Padding As Padding
        Public Property OptionsMask As Object
        Public Property ErrorImageOptions As Object
        Public Property InitialImageOptions As Object
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New PictureEdit()
            e.SetProperties(Me)
            Return e
        End Function
        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Return ""
        End Function
    End Class

    ''' <summary>
    ''' With no CreateEditor of its own, this item creates a ButtonEdit through
    ''' RepositoryItemButtonEdit, while DevExpress creates an ImageEdit.
    ''' </summary>
    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
        Public Property SizeMode As PictureSizeMode
        Public Property PictureStoreMode As PictureStoreMode
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
        End Sub
        Public Property SingleClick As Boolean
        Public Property Caption As String = ""
        Public Property LinkColor As Color
        Public Property BrowserWindowStyle As Object
        Public Event OpenLink As OpenLinkEventHandler
        Friend Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New HyperLinkEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As Object
        Public Property ProgressKind As Object
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressPadding As Padding
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Private _min As Integer, _max As Integer = 100
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property [Step] As Integer = 10
        Public Property AllowAnimationOnValueChanged As DefaultBoolean
        Public Property PercentView As Boolean = True
        Public Property FlowAnimationEnabled As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ProgressBarControl()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property MarqueeWidth As Integer
        Public Property Stopped As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New MarqueeProgressBarControl()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem
        Private _min As Integer, _max As Integer = 10
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property TickFrequency As Integer = 1
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public Property ShowValueToolTip As Boolean
        Public Property Orientation As Orientation
        Public Property Middle As Integer
        Public Property ScrollThumbStyle As ScrollThumbStyle
        Public Property Alignment As VertAlignment
        Public Property AllowAnimationOnValueChanged As DefaultBoolean
        Public Event ValueChanged As EventHandler
        Friend Sub RaiseValueChanged(sender As Object)
            RaiseEvent ValueChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New TrackBarControl()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItemTrackBar
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ZoomTrackBarControl()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    ''' <summary>
    ''' With no CreateEditor override, this item creates a plain TextEdit in this stub, while
    ''' DevExpress creates a RatingControl.
    ''' </summary>
    Public Class RepositoryItemRatingControl
        Inherits RepositoryItem
        Public Property ItemCount As Integer = 5
        Public Property RatingAlignment As Object
        Public Property FillPrecision As Object
        Public Property CheckedGlyph As Image
        Public Property Glyph As Image
    End Class

    ''' <summary>
    ''' With no CreateEditor of its own, this item creates a ComboBoxEdit in this stub, while
    ''' DevExpress creates a FontEdit.
    ''' </summary>
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
        Public Sub New()
            For Each f In FontFamily.Families
                Items.Add(f.Name)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' With no CreateEditor of its own, this item creates a ButtonEdit in this stub, while
    ''' DevExpress creates a ColorEdit.
    ''' </summary>
    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase
        Public Property StoreColorAsInteger As Boolean
    End Class

    ''' <summary>
    ''' With no CreateEditor override, this item creates a plain TextEdit in this stub, while
    ''' DevExpress creates a RichTextEdit.
    ''' </summary>
    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem
        Public Property DocumentFormat As Object
        Public Property ShowCaretInReadOnly As Boolean = True
        Public Property EncodingWebName As String
    End Class

    ''' <summary>
    ''' With no CreateEditor of its own, this item creates a ButtonEdit in this stub, while
    ''' DevExpress creates a SearchControl.
    ''' </summary>
    Public Class RepositoryItemSearchControl
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
        End Sub
        Public Property ShowSearchButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property ShowMRUButton As Boolean
        Public Property FindDelay As Integer = 1000
        Public Property Client As Object
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New CheckedListBoxItemCollection
        Public Property SeparatorChar As Char = ","c
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property SelectAllItemVisible As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CheckedComboBoxEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    ' The two clickable extra buttons of a search look-up.
    Public Class SearchButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Search)
        End Sub
        Public Sub New(ParamArray args() As Object)
            MyBase.New(ButtonPredefines.Search, args)
        End Sub
    End Class

    Public Class ClearButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Clear)
        End Sub
        Public Sub New(ParamArray args() As Object)
            MyBase.New(ButtonPredefines.Clear, args)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class CheckedListBoxItemCollection
        Inherits CollectionBase
        Friend Event CollectionChanged As EventHandler
        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return CType(List(index), CheckedListBoxItem)
            End Get
        End Property
        Public Function Add(item As CheckedListBoxItem) As Integer
            Return List.Add(item)
        End Function
        Public Function Add(value As Object) As Integer
            Return List.Add(If(TryCast(value, CheckedListBoxItem), New CheckedListBoxItem(value)))
        End Function
        Public Function Add(value As Object, isChecked As Boolean) As Integer
            Return List.Add(New CheckedListBoxItem(value, isChecked))
        End Function
        Public Function Add(value As Object, description As String) As Integer
            Return List.Add(New CheckedListBoxItem(value, description))
        End Function
        Public Sub AddRange(items As CheckedListBoxItem())
            For Each i In items
                List.Add(i)
            Next
        End Sub
        Public Function IndexOf(item As Object) As Integer
            Return List.IndexOf(item)
        End Function
        Public Function GetCheckedValues() As List(Of Object)
            Return List.Cast(Of CheckedListBoxItem).Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.Value).ToList()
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
End Namespace
