' Stand-in for DevExpress.XtraLayout and DevExpress.XtraDataLayout (not available here): a panel that keeps its controls where the designer put them and shows each item's caption beside its control.
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property All As Integer
            Get
                Return If(Left = Right AndAlso Right = Top AndAlso Top = Bottom, Left, -1)
            End Get
            Set(value As Integer)
                Left = value : Right = value : Top = value : Bottom = value
            End Set
        End Property
        Public Shared ReadOnly Empty As New Padding(0)
    End Structure
End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum
    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum
    Public Enum TextAlignModeGroup
        UseParentOptions
        AlignLocal
        AlignWithChildren
        AutoSize
        CustomSize
    End Enum
    Public Enum TextLocation
        [Default]
        Top
        Left
        Bottom
        Right
    End Enum

    Public Class TabPageAppearances
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property HeaderDisabled As New AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject()
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeGroup
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ''' <summary>Base of every layout item: a caption, a place in its group and a visibility.</summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Private _text As String = ""
        Private _visibility As Utils.LayoutVisibility = Utils.LayoutVisibility.Always
        Private _textVisible As Boolean = True
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Location As Point
        ''' <summary>
        ''' Location and Size are only stored in this stub and never move or resize a control; the
        ''' library's LayoutControl positions and sizes each item's control from the layout.
        ''' </summary>
        Public Property Size As Size
        Public Property Padding As Utils.Padding
        Public Property Spacing As Utils.Padding
        Public Property CustomizationFormText As String = ""
        Public Property TextSize As Size
        Public Property AllowHotTrack As Boolean
        Public Property AllowHtmlStringInCaption As Boolean
        Public Property StartNewLine As Boolean
        Public Property TextLocation As TextLocation
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public Property Parent As LayoutGroup
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property
        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(value As Boolean)
                _textVisible = value
                Changed()
            End Set
        End Property
        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As Utils.LayoutVisibility)
                _visibility = value
                Changed()
            End Set
        End Property
        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility = Utils.LayoutVisibility.Always OrElse _visibility = Utils.LayoutVisibility.OnlyInRuntime
            End Get
        End Property
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
        Public Overridable ReadOnly Property Owner As LayoutControl
            Get
                Return If(Parent Is Nothing, Nothing, Parent.Owner)
            End Get
        End Property
        Protected Sub Changed()
            Dim o = Owner
            If o IsNot Nothing Then o.ApplyLayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Holds one control; its caption is shown as a label beside the control.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private _control As Control
        Private _enabled As Boolean = True
        Friend CaptionLabel As Label
        Public Sub New()
        End Sub
        Public Sub New(owner As LayoutControl, control As Control)
            _control = control
            If owner IsNot Nothing Then owner.Root.AddItem(Me)
        End Sub
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property SizeConstraintsType As SizeConstraintsType
        ''' <summary>
        ''' Stored only; the library uses MinSize and MaxSize to constrain the item when
        ''' SizeConstraintsType is Custom.
        ''' </summary>
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property ImageOptions As New BarItemImageOptionsLayout()
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If _control IsNot Nothing Then _control.Enabled = value
                If CaptionLabel IsNot Nothing Then CaptionLabel.Enabled = value
            End Set
        End Property
    End Class

    Public Class BarItemImageOptionsLayout
        Public Property Image As Image
    End Class

    ''' <summary>
    ''' Has no effect on any control here; in the library this item takes up space in the layout.
    ''' </summary>
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
    End Class




    Public Class LayoutGroupItemCollection
        Inherits List(Of BaseLayoutItem)
        Private ReadOnly _group As LayoutGroup
        Friend Sub New(group As LayoutGroup)
            _group = group
        End Sub
        Public Overloads Sub Add(item As BaseLayoutItem)
            _group.AddItem(item)
        End Sub
        Public Overloads Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                _group.AddItem(i)
            Next
        End Sub
        Public Overloads Sub Remove(item As BaseLayoutItem)
            _group.RemoveItem(item)
        End Sub
        Friend Sub AddCore(item As BaseLayoutItem)
            MyBase.Add(item)
        End Sub
        Friend Sub RemoveCore(item As BaseLayoutItem)
            MyBase.Remove(item)
        End Sub
    End Class

    Public Class LayoutGroup
        Inherits BaseLayoutItem
        Private _expanded As Boolean = True
        Friend OwnerControl As LayoutControl
        Public Sub New()
            Items = New LayoutGroupItemCollection(Me)
        End Sub
        Public ReadOnly Property Items As LayoutGroupItemCollection
        ''' <summary>
        ''' No group frame or caption is drawn in this stub whatever this value is; the library
        ''' draws a bordered group with its caption when it is true.
        ''' </summary>
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property AllowDrawBackground As Boolean = True
        ''' <summary>
        ''' Ignored here; the library shows an expand button in the group's caption when it is true.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()
        Public ReadOnly Property AppearanceTabPage As New TabPageAppearances()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public Property LayoutMode As Object
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property
        Public Overrides ReadOnly Property Owner As LayoutControl
            Get
                If OwnerControl IsNot Nothing Then Return OwnerControl
                Return MyBase.Owner
            End Get
        End Property
        Friend Sub AddItem(item As BaseLayoutItem)
            If Items.Contains(item) Then Return
            Items.AddCore(item)
            item.Parent = Me
            Changed()
        End Sub
        Friend Sub RemoveItem(item As BaseLayoutItem)
            Items.RemoveCore(item)
            Changed()
        End Sub
        Public Function AddItem() As LayoutControlItem
            Dim i As New LayoutControlItem()
            AddItem(i)
            Return i
        End Function
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim i As New LayoutControlItem() With {.Text = text, .Control = control}
            AddItem(i)
            Return i
        End Function
        Friend Overridable Function ChildGroups() As IEnumerable(Of BaseLayoutItem)
            Return Items
        End Function
    End Class

    Public Class LayoutControlGroup
        Inherits LayoutGroup
    End Class

    Public Class TabbedGroupPageCollection
        Inherits List(Of LayoutControlGroup)
        Private ReadOnly _owner As TabbedControlGroup
        Friend Sub New(owner As TabbedControlGroup)
            _owner = owner
        End Sub
        Public Overloads Sub Add(g As LayoutControlGroup)
            MyBase.Add(g)
            g.Parent = _owner
            _owner.PagesChanged()
        End Sub
        Public Overloads Sub AddRange(gs As BaseLayoutItem())
            For Each g In gs
                MyBase.Add(DirectCast(g, LayoutControlGroup))
                g.Parent = _owner
            Next
            _owner.PagesChanged()
        End Sub
    End Class

    Public Class LayoutTabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prev As LayoutGroup, page As LayoutGroup)
            PrevPage = prev
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As LayoutGroup
        Public ReadOnly Property Page As LayoutGroup
    End Class
    Public Delegate Sub LayoutTabPageChangedEventHandler(sender As Object, e As LayoutTabPageChangedEventArgs)

    ''' <summary>Pages of groups: only the selected page's controls are shown; a row of buttons above them selects a page.</summary>
    Public Class TabbedControlGroup
        Inherits LayoutGroup
        Private _selected As Integer
        Friend Header As FlowLayoutPanel
        Public Sub New()
            TabPages = New TabbedGroupPageCollection(Me)
        End Sub
        Public Event SelectedPageChanged As LayoutTabPageChangedEventHandler
        Public ReadOnly Property TabPages As TabbedGroupPageCollection
        Friend Sub PagesChanged()
            Changed()
        End Sub
        Public Property SelectedTabPageIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                If value = _selected Then Return
                Dim prev = SelectedTabPage
                _selected = value
                Changed()
                RaiseEvent SelectedPageChanged(Me, New LayoutTabPageChangedEventArgs(prev, SelectedTabPage))
            End Set
        End Property
        Public Property SelectedTabPage As LayoutGroup
            Get
                If _selected >= 0 AndAlso _selected < TabPages.Count Then Return TabPages(_selected)
                Return Nothing
            End Get
            Set(value As LayoutGroup)
                Dim i = TabPages.IndexOf(TryCast(value, LayoutControlGroup))
                If i >= 0 Then SelectedTabPageIndex = i
            End Set
        End Property
        Friend Overrides Function ChildGroups() As IEnumerable(Of BaseLayoutItem)
            Return TabPages
        End Function
    End Class

    ''' <summary>A panel whose controls stay where the designer put them; items' captions become labels and their visibility hides their controls.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Private _root As LayoutControlGroup
        Private _init As Integer
        Private ReadOnly _hidden As New HashSet(Of Control)
        Private _shifted As Boolean
        Public Sub New()
            AutoScroll = True
            Root = New LayoutControlGroup() With {.Name = "Root"}
        End Sub
        Public ReadOnly Property HiddenItems As New List(Of BaseLayoutItem)
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property OptionsView As New LayoutOptionsView()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property AllowCustomization As Boolean
        Public Property LookAndFeel As Object
        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                If _root IsNot Nothing Then _root.OwnerControl = Nothing
                _root = value
                If value IsNot Nothing Then value.OwnerControl = Me
                ApplyLayout()
            End Set
        End Property
        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                Dim r As New List(Of BaseLayoutItem)
                Collect(_root, r)
                Return r
            End Get
        End Property
        Private Sub Collect(item As BaseLayoutItem, r As List(Of BaseLayoutItem))
            If item Is Nothing Then Return
            r.Add(item)
            Dim g = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                For Each c In g.ChildGroups()
                    Collect(c, r)
                Next
            End If
        End Sub
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            If control.Parent IsNot Me Then Controls.Add(control)
            Return _root.AddItem(text, control)
        End Function

        ''' <summary>Shows or hides each item's control and caption as the items' visibility and the selected tab pages say.</summary>
        Friend Sub ApplyLayout()
            If _init > 0 OrElse _root Is Nothing Then Return
            SuspendLayout()
            Apply(_root, True)
            For Each h In HiddenItems
                Apply(h, False)
            Next
            ResumeLayout()
        End Sub
        Private Sub Apply(item As BaseLayoutItem, shown As Boolean)
            shown = shown AndAlso item.Visible
            Dim ci = TryCast(item, LayoutControlItem)
            If ci IsNot Nothing Then
                ShowItem(ci, shown)
                Return
            End If
            Dim tg = TryCast(item, TabbedControlGroup)
            If tg IsNot Nothing Then
                For i = 0 To tg.TabPages.Count - 1
                    Apply(tg.TabPages(i), shown AndAlso i = tg.SelectedTabPageIndex)
                Next
                UpdateTabHeader(tg, shown)
                Return
            End If
            Dim g = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                For Each c In g.Items
                    Apply(c, shown AndAlso g.Expanded)
                Next
            End If
        End Sub
        Private Sub ShowItem(ci As LayoutControlItem, shown As Boolean)
            Dim c = ci.Control
            If c Is Nothing Then Return
            If shown Then
                If _hidden.Remove(c) Then c.Visible = True
            ElseIf c.Visible OrElse Not _hidden.Contains(c) Then
                _hidden.Add(c)
                c.Visible = False
            End If
            Dim wantLabel = shown AndAlso ci.TextVisible AndAlso ci.Text <> "" AndAlso c.Parent Is Me
            If wantLabel Then
                If ci.CaptionLabel Is Nothing Then
                    ci.CaptionLabel = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft, .UseMnemonic = False}
                    Controls.Add(ci.CaptionLabel)
                End If
                Dim l = ci.CaptionLabel
                ' Captions may carry DevExpress HTML tags (<color=red>*</color>): shown as plain text.
                l.Text = System.Text.RegularExpressions.Regex.Replace(ci.Text, "</?(b|i|u|s|color|size|backcolor|br|font)\b[^>]*>", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If ci.AppearanceItemCaption.Font IsNot Nothing Then l.Font = ci.AppearanceItemCaption.Font
                Dim sz = If(ci.TextSize.Width > 0, ci.TextSize, TextRenderer.MeasureText(l.Text, l.Font))
                sz = New Size(Math.Max(sz.Width, TextRenderer.MeasureText(l.Text, l.Font).Width) + 2, Math.Max(sz.Height, l.Font.Height + 4))
                ' Only Top is handled: Bottom and Right captions are placed to the left of the
                ' control here, while the library puts them below or to the right of it.
                If ci.TextLocation = TextLocation.Top Then
                    l.Bounds = New Rectangle(c.Left, c.Top - sz.Height - 2, Math.Max(sz.Width, c.Width), sz.Height)
                Else
                    l.Bounds = New Rectangle(c.Left - sz.Width - ci.TextToControlDistance, c.Top + (c.Height - sz.Height) \ 2, sz.Width, sz.Height)
                End If
                l.Enabled = ci.Enabled
                l.Visible = True
            ElseIf ci.CaptionLabel IsNot Nothing Then
                ci.CaptionLabel.Visible = False
            End If
        End Sub
        Private Sub UpdateTabHeader(tg As TabbedControlGroup, shown As Boolean)
            Dim ctrls = tg.TabPages.SelectMany(Function(p) AllControls(p)).Where(Function(c) c.Parent Is Me).ToList()
            If Not shown OrElse ctrls.Count = 0 Then
                If tg.Header IsNot Nothing Then tg.Header.Visible = False
                Return
            End If
            If tg.Header Is Nothing Then
                tg.Header = New FlowLayoutPanel With {.WrapContents = False, .Height = 26}
                Controls.Add(tg.Header)
            End If
            Dim h = tg.Header
            h.Controls.Clear()
            For i = 0 To tg.TabPages.Count - 1
                Dim idx = i
                If Not tg.TabPages(i).Visible Then Continue For
                Dim b As New RadioButton With {.Appearance = System.Windows.Forms.Appearance.Button, .Text = tg.TabPages(i).Text, .AutoSize = True, .Checked = i = tg.SelectedTabPageIndex, .Margin = New System.Windows.Forms.Padding(0)}
                AddHandler b.Click, Sub() tg.SelectedTabPageIndex = idx
                h.Controls.Add(b)
            Next
            Dim left = ctrls.Min(Function(c) c.Left) - 110
            Dim top = ctrls.Min(Function(c) c.Top)
            ' Tab buttons need room above the page's first row: move the layout's controls down once.
            If top < 30 AndAlso Not _shifted Then
                _shifted = True
                For Each c As Control In Controls
                    If TypeOf c IsNot FlowLayoutPanel Then c.Top += 30 - top
                Next
                top = 30
            End If
            h.Bounds = New Rectangle(Math.Max(0, left), Math.Max(0, top - 30), Math.Max(100, ctrls.Max(Function(c) c.Right) - Math.Max(0, left)), 26)
            h.Visible = True
            h.BringToFront()
        End Sub
        Private Function AllControls(g As BaseLayoutItem) As IEnumerable(Of Control)
            Dim r As New List(Of BaseLayoutItem)
            Collect(g, r)
            Return r.OfType(Of LayoutControlItem)().Where(Function(i) i.Control IsNot Nothing).Select(Function(i) i.Control)
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyLayout()
        End Sub
        Public Sub BeginUpdate()
            _init += 1
        End Sub
        Public Sub EndUpdate()
            _init = Math.Max(0, _init - 1)
            ApplyLayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
        ''' <summary>
        ''' Empty here; the library resizes the layout's items to fit their contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub
    End Class

    Public Class LayoutOptionsView
        Public Property AllowHotTrack As Boolean
        Public Property IsReadOnly As DefaultBoolean
    End Class

End Namespace

Namespace DevExpress.XtraDataLayout
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl
        ''' <summary>
        ''' Only stored here, and nothing binds the layout's controls to it; the library's
        ''' DataLayoutControl binds its items' editors to this source.
        ''' </summary>
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class
End Namespace
