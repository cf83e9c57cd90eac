' Stand-in for DevExpress.XtraBars.Navigation (not available here): tab panes, navigation panes, accordion and navigation bars built on Windows Forms panels and buttons.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010

Namespace DevExpress.XtraBars.Navigation

    Public Enum ElementStyle
        Group
        Item
    End Enum
    Public Enum ExpandElementMode
        [Single]
        Multiple
    End Enum
    Public Enum AnimationType
        [Default]
        None
        Simple
        Spline
        Bounce
        OutBack
        Ribbon
    End Enum
    Public Enum ShowFilterControl
        [Default]
        Never
        Always
        Auto
        [False]
    End Enum
    Public Enum ScrollBarMode
        [Default]
        Auto
        Hidden
        Hide
        Scroll
        AutoCollapse
        Touch
    End Enum
    Public Enum ItemShowMode
        [Default]
        Image
        Text
        ImageAndText
        ImageOrText
    End Enum

    ''' <summary>A page of a tab pane, navigation frame or pane: a panel shown while it is the selected page.</summary>
    Public Class NavigationPageBase
        Inherits Panel
        Private _caption As String = ""
        Public Sub New()
            Dock = DockStyle.None
        End Sub
        Friend Header As Control
        Friend Owner As NavigationPaneBase
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Header IsNot Nothing Then Header.Text = _caption
            End Set
        End Property
        Public Property Image As Image
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property AllowTouchScroll As Boolean
        ''' <summary>
        ''' PageVisible is stored but never read here, so a hidden page still gets its header button
        ''' and can be selected; in DevExpress setting it to False hides the page's header.
        ''' </summary>
        Public Property PageVisible As Boolean = True
        Public Property ItemShowMode As ItemShowMode
        Public Property Properties As New NavigationPageProperties()
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
        ''' <summary>
        ''' ShowCloseButton is never read, so no close button appears on the tab, unlike DevExpress,
        ''' where it can add one to the page's header.
        ''' </summary>
        Public Property ShowCloseButton As DefaultBoolean
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
        Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .FlowDirection = FlowDirection.RightToLeft, .Visible = False}
        Public Sub New()
            CustomHeaderButtons = New HeaderButtonCollection(AddressOf ButtonAdded)
            Controls.Add(_buttons)
        End Sub
        Public Event CustomButtonClick As ButtonEventHandler
        Public ReadOnly Property CustomHeaderButtons As HeaderButtonCollection
        Private Sub ButtonAdded(b As IButton)
            Dim c As New Button With {.Text = b.Properties.Caption, .Image = b.Properties.Image, .AutoSize = True, .TextImageRelation = TextImageRelation.ImageBeforeText}
            AddHandler c.Click, Sub() RaiseEvent CustomButtonClick(Me, New ButtonEventArgs(b))
            _buttons.Controls.Add(c)
            _buttons.Visible = True
        End Sub
    End Class

    Public Class HeaderButtonCollection
        Inherits List(Of IButton)
        Private ReadOnly _added As Action(Of IButton)
        Friend Sub New(added As Action(Of IButton))
            _added = added
        End Sub
        Public Overloads Sub Add(b As IButton)
            MyBase.Add(b)
            _added(b)
        End Sub
        Public Overloads Sub AddRange(bs As IButton())
            For Each b In bs
                Add(b)
            Next
        End Sub
    End Class

    Public Class NavigationPageProperties
        Public Property ShowCollapseButton As DefaultBoolean
        Public Property ShowExpandButton As DefaultBoolean
        Public Property ShowMode As ItemShowMode
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class NavigationPageCollection
        Inherits List(Of NavigationPageBase)
        Private ReadOnly _owner As NavigationPaneBase
        Friend Sub New(owner As NavigationPaneBase)
            _owner = owner
        End Sub
        Public Overloads Sub Add(p As NavigationPageBase)
            If Contains(p) Then Return
            MyBase.Add(p)
            _owner.PageAdded(p)
        End Sub
        Public Overloads Sub AddRange(ps As NavigationPageBase())
            For Each p In ps
                Add(p)
            Next
        End Sub
        Public Overloads Sub Remove(p As NavigationPageBase)
            If MyBase.Remove(p) Then _owner.PageRemoved(p)
        End Sub
    End Class

    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage
            Me.Page = page
        End Sub
        Public ReadOnly Property OldPage As NavigationPageBase
        Public ReadOnly Property Page As NavigationPageBase
    End Class
    Public Delegate Sub SelectedPageChangedEventHandler(sender As Object, e As SelectedPageChangedEventArgs)
    Public Class SelectedPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage
            Me.Page = page
        End Sub
        Public ReadOnly Property OldPage As NavigationPageBase
        Public Property Page As NavigationPageBase
    End Class
    Public Delegate Sub SelectedPageChangingEventHandler(sender As Object, e As SelectedPageChangingEventArgs)

    Public Class TransitionAnimationProperties
        Public Property FrameInterval As Integer
        Public Property FrameCount As Integer
    End Class

    Public Class PageButtonAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    ''' <summary>Holds pages and shows only the selected one; a header of buttons (when there is one) selects a page.</summary>
    Public Class NavigationPaneBase
        Inherits Panel
        Implements ISupportInitialize
        Private _selected As NavigationPageBase
        Protected ReadOnly HeaderPanel As FlowLayoutPanel
        Public Sub New()
            Pages = New NavigationPageCollection(Me)
            HeaderPanel = New FlowLayoutPanel With {.WrapContents = False, .AutoScroll = False, .Visible = False}
            Controls.Add(HeaderPanel)
        End Sub
        Public Event SelectedPageChanged As SelectedPageChangedEventHandler
        Public Event SelectedPageChanging As SelectedPageChangingEventHandler
        Public ReadOnly Property Pages As NavigationPageCollection
        Public Property RegularSize As Size
        ''' <summary>
        ''' AllowTransitionAnimation, TransitionType and the animation properties are never read, so
        ''' a page change here is instant, while DevExpress can animate it.
        ''' </summary>
        Public Property AllowTransitionAnimation As DefaultBoolean
        ''' <summary>
        ''' AllowHtmlDraw is never read, so page captions show any tags as plain text; in DevExpress
        ''' it lets HTML tags format them.
        ''' </summary>
        Public Property AllowHtmlDraw As Boolean
        Public Property TransitionType As Object
        Public ReadOnly Property TransitionAnimationProperties As New TransitionAnimationProperties()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceButton As New PageButtonAppearances()
        Public ReadOnly Property PageProperties As New NavigationPageProperties()
        Public Property TransitionManager As Object

        Protected Overridable ReadOnly Property ShowsHeader As Boolean
            Get
                Return False
            End Get
        End Property
        Protected Overridable ReadOnly Property HeaderOnLeft As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Sub PageAdded(p As NavigationPageBase)
            p.Owner = Me
            If p.Parent IsNot Me Then Controls.Add(p)
            p.Visible = p Is _selected
            If ShowsHeader Then
                Dim b As New CheckBox With {.Appearance = System.Windows.Forms.Appearance.Button, .Text = p.Caption, .AutoSize = True, .Image = If(p.Image, p.ImageOptions.Image), .TextImageRelation = TextImageRelation.ImageBeforeText, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(1)}
                AddHandler b.Click, Sub() SelectedPage = p
                p.Header = b
                HeaderPanel.Controls.Add(b)
                HeaderPanel.Visible = True
                HeaderPanel.FlowDirection = If(HeaderOnLeft, FlowDirection.TopDown, FlowDirection.LeftToRight)
            End If
            If _selected Is Nothing Then SelectedPage = p
            PerformLayout()
        End Sub
        Friend Sub PageRemoved(p As NavigationPageBase)
            If p.Header IsNot Nothing Then HeaderPanel.Controls.Remove(p.Header)
            Controls.Remove(p)
            If _selected Is p Then SelectedPage = Pages.FirstOrDefault()
        End Sub

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                Dim ce As New SelectedPageChangingEventArgs(_selected, value)
                RaiseEvent SelectedPageChanging(Me, ce)
                If ce.Cancel Then Return
                Dim old = _selected
                _selected = value
                For Each p In Pages
                    p.Visible = p Is value
                    Dim cb = TryCast(p.Header, CheckBox)
                    If cb IsNot Nothing Then cb.Checked = p Is value
                Next
                If value IsNot Nothing Then value.BringToFront()
                PerformLayout()
                RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(old, value))
            End Set
        End Property
        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Pages.Count Then SelectedPage = Pages(value)
            End Set
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim area = DisplayRectangle
            If HeaderPanel.Visible Then
                If HeaderOnLeft Then
                    HeaderPanel.Bounds = New Rectangle(area.Left, area.Top, 120, area.Height)
                    area = New Rectangle(area.Left + 120, area.Top, Math.Max(0, area.Width - 120), area.Height)
                Else
                    Dim h = HeaderPanel.GetPreferredSize(New Size(area.Width, 0)).Height
                    HeaderPanel.Bounds = New Rectangle(area.Left, area.Top, area.Width, h)
                    area = New Rectangle(area.Left, area.Top + h, area.Width, Math.Max(0, area.Height - h))
                End If
            End If
            If _selected IsNot Nothing Then _selected.Bounds = area
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

    Public Class TabPane
        Inherits NavigationPaneBase
        Protected Overrides ReadOnly Property ShowsHeader As Boolean
            Get
                Return True
            End Get
        End Property
    End Class


    Public Class NavigationPane
        Inherits NavigationPaneBase
        Protected Overrides ReadOnly Property ShowsHeader As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Overrides ReadOnly Property HeaderOnLeft As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>
        ''' State is stored but never read, so the pane cannot be collapsed here; in DevExpress
        ''' setting it collapses or expands the pane.
        ''' </summary>
        Public Property State As Object
    End Class

    '--- accordion ---

    Public Class AccordionElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class AccordionContentContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class AccordionControlElementCollection
        Inherits List(Of AccordionControlElement)
        Private ReadOnly _changed As Action
        Friend Sub New(changed As Action)
            _changed = changed
        End Sub
        Public Overloads Sub Add(e As AccordionControlElement)
            MyBase.Add(e)
            _changed()
        End Sub
        Public Overloads Sub AddRange(es As AccordionControlElement())
            MyBase.AddRange(es)
            _changed()
        End Sub
        Public Overloads Sub Remove(e As AccordionControlElement)
            MyBase.Remove(e)
            _changed()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _changed()
        End Sub
    End Class

    Public Class AccordionControlElement
        Inherits Component
        Private _text As String = ""
        Private _expanded As Boolean
        Private _visible As Boolean = True
        Friend Owner As AccordionControl
        Public Sub New()
            Elements = New AccordionControlElementCollection(Sub() Changed())
        End Sub
        Public Sub New(style As ElementStyle)
            Me.New()
            Me.Style = style
        End Sub
        Public Event Click As EventHandler
        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Style As ElementStyle
        Public Property Hint As String
        Public Property Image As Image
        Public Property Enabled As Boolean = True
        Public Property HeaderVisible As Boolean = True
        Public Property ContentContainer As AccordionContentContainer
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property Appearance As New AccordionElementAppearances()
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property
        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.RefreshView()
        End Sub
        Friend Sub SetOwner(o As AccordionControl)
            Owner = o
            For Each e In Elements
                e.SetOwner(o)
            Next
        End Sub
        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class


    Public Class AccordionOptionsMinimizing
        Public Property NormalWidth As Integer
        Public Property AllowMinimizing As Boolean
        Public Property State As Object
    End Class

    ''' <summary>Groups and items stacked top to bottom: a group's header expands it, an item raises its Click.</summary>
    Public Class AccordionControl
        Inherits Panel
        Implements ISupportInitialize
        Private _init As Boolean
        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Public Sub New()
            Elements = New AccordionControlElementCollection(Sub() RefreshView())
            Controls.Add(_flow)
        End Sub
        Public ReadOnly Property Elements As AccordionControlElementCollection
        Public Property ExpandElementMode As ExpandElementMode = ExpandElementMode.Multiple
        ''' <summary>
        ''' AnimationType is never read, so groups expand and collapse at once, while DevExpress can
        ''' animate this.
        ''' </summary>
        Public Property AnimationType As AnimationType
        ''' <summary>
        ''' ShowFilterControl is stored but never read, so no search box appears, unlike DevExpress,
        ''' which can show one above the elements to filter them.
        ''' </summary>
        Public Property ShowFilterControl As ShowFilterControl
        Public Property ScrollBarMode As ScrollBarMode
        Public Property AllowElementDragging As Boolean
        Public Property SelectedElement As AccordionControlElement
        ''' <summary>
        ''' Minimizing is not carried out here: these options are never read, while DevExpress can
        ''' collapse the control to a narrow strip of element images.
        ''' </summary>
        Public ReadOnly Property OptionsMinimizing As New AccordionOptionsMinimizing()
        Public ReadOnly Property Appearance As New AccordionElementAppearances()

        Friend Sub RefreshView()
            If _init Then Return
            For Each e In Elements
                e.SetOwner(Me)
            Next
            _flow.SuspendLayout()
            For Each c In _flow.Controls.Cast(Of Control).ToArray()
                _flow.Controls.Remove(c)
            Next
            AddViews(Elements, 0)
            _flow.ResumeLayout()
        End Sub
        Private Sub AddViews(list As IEnumerable(Of AccordionControlElement), level As Integer)
            For Each el In list
                If Not el.Visible Then Continue For
                Dim e = el
                If e.HeaderVisible Then
                    Dim b As New Button With {.Text = If(e.Style = ElementStyle.Group, If(e.Expanded, "▾ ", "▸ "), "") & e.Text, .Image = If(e.Image, e.ImageOptions.Image), .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText, .FlatStyle = FlatStyle.Flat, .Enabled = e.Enabled, .Height = 28, .Margin = New Padding(level * 12, 1, 0, 1)}
                    b.Width = Math.Max(60, _flow.ClientSize.Width - level * 12 - SystemInformation.VerticalScrollBarWidth)
                    AddHandler b.Click, Sub() PerformClick(e)
                    _flow.Controls.Add(b)
                End If
                If e.Expanded OrElse Not e.HeaderVisible Then
                    If e.ContentContainer IsNot Nothing Then
                        e.ContentContainer.Margin = New Padding(level * 12, 0, 0, 0)
                        _flow.Controls.Add(e.ContentContainer)
                        e.ContentContainer.Visible = True
                    End If
                    AddViews(e.Elements, level + 1)
                End If
            Next
        End Sub

        ''' <summary>What a click on an element's header does: a group expands or collapses, an item is selected; then the element's Click is raised.</summary>
        Public Sub PerformClick(e As AccordionControlElement)
            If e.Style = ElementStyle.Group OrElse e.ContentContainer IsNot Nothing Then
                Dim expand = Not e.Expanded
                If expand AndAlso ExpandElementMode = ExpandElementMode.Single Then
                    For Each s In Elements
                        If s IsNot e Then s.Expanded = False
                    Next
                End If
                e.Expanded = expand
            Else
                SelectedElement = e
            End If
            e.RaiseClick()
        End Sub
        Public Sub ExpandAll()
            SetExpanded(Elements, True)
        End Sub
        Private Sub SetExpanded(list As IEnumerable(Of AccordionControlElement), v As Boolean)
            For Each e In list
                e.Expanded = v
                SetExpanded(e.Elements, v)
            Next
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is AccordionContentContainer Then e.Control.Visible = False
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            For Each c As Control In _flow.Controls
                If TypeOf c Is Button OrElse TypeOf c Is AccordionContentContainer Then c.Width = Math.Max(60, _flow.ClientSize.Width - c.Margin.Left - SystemInformation.VerticalScrollBarWidth)
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            RefreshView()
        End Sub
    End Class

    '--- navigation bars ---

    Public Class NavigationBarItem
        Inherits Component
        Private _text As String = ""
        Friend View As CheckBox
        Public Property Name As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' Enabled and Visible are copied to the item's button only when it is added, so later
        ''' changes show nothing here, whereas DevExpress updates the item.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearanceSelected As New AppearanceObject()
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If View IsNot Nothing Then View.Text = _text
            End Set
        End Property
    End Class

    Public Class NavigationBarItemEventArgs
        Inherits EventArgs
        Public Sub New(item As NavigationBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavigationBarItem
    End Class
    Public Delegate Sub NavigationBarItemClickEventHandler(sender As Object, e As NavigationBarItemEventArgs)

    Public Class QueryPeekFormContentEventArgs
        Inherits EventArgs
        Public Sub New(item As NavigationBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavigationBarItem
        Public Property Control As Control
    End Class
    Public Delegate Sub QueryPeekFormContentEventHandler(sender As Object, e As QueryPeekFormContentEventArgs)

    Public Class NavigationBarItemCollection
        Inherits List(Of NavigationBarItem)
        Private ReadOnly _owner As OfficeNavigationBar
        Friend Sub New(owner As OfficeNavigationBar)
            _owner = owner
        End Sub
        Public Overloads Sub Add(i As NavigationBarItem)
            MyBase.Add(i)
            _owner.AddView(i)
        End Sub
        Public Overloads Sub AddRange(items As NavigationBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A row of item buttons: a click selects the item and raises ItemClick.</summary>
    Public Class OfficeNavigationBar
        Inherits FlowLayoutPanel
        Implements ISupportInitialize
        Private _selected As NavigationBarItem
        Public Sub New()
            Items = New NavigationBarItemCollection(Me)
            WrapContents = False
            Height = 40
        End Sub
        Public Event ItemClick As NavigationBarItemClickEventHandler
        ''' <summary>
        ''' QueryPeekFormContent is never raised and PeekFormShowDelay is never read, so hovering an
        ''' item shows no peek form, unlike DevExpress, which raises this event to fill one.
        ''' </summary>
        Public Event QueryPeekFormContent As QueryPeekFormContentEventHandler
        Public ReadOnly Property Items As NavigationBarItemCollection
        Public Property AllowSelectedItem As Boolean = True
        Public Property PeekFormShowDelay As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
        Friend Sub AddView(i As NavigationBarItem)
            Dim b As New CheckBox With {.Appearance = System.Windows.Forms.Appearance.Button, .Text = i.Text, .AutoSize = True, .FlatStyle = FlatStyle.Flat, .Enabled = i.Enabled, .Visible = i.Visible, .Image = i.ImageOptions.Image, .TextImageRelation = TextImageRelation.ImageBeforeText}
            AddHandler b.Click, Sub() PerformClick(i)
            i.View = b
            Controls.Add(b)
            If _selected Is i Then b.Checked = True
        End Sub
        Public Property SelectedItem As NavigationBarItem
            Get
                Return _selected
            End Get
            Set(value As NavigationBarItem)
                If value Is _selected Then
                    If value IsNot Nothing AndAlso value.View IsNot Nothing Then value.View.Checked = True
                    Return
                End If
                _selected = value
                For Each i In Items
                    If i.View IsNot Nothing Then i.View.Checked = i Is value
                Next
            End Set
        End Property
        Public Sub PerformClick(i As NavigationBarItem)
            If AllowSelectedItem Then SelectedItem = i Else If i.View IsNot Nothing Then i.View.Checked = False
            RaiseEvent ItemClick(Me, New NavigationBarItemEventArgs(i))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class


End Namespace
