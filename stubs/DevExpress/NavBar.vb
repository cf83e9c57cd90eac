' Stand-in for DevExpress.XtraNavBar (not available here): groups of link items stacked in a panel; a link click raises LinkClicked.
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
        SideBar
        NavigationPane
        SideNavigator
        WindowsXP
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class
    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavElement
        Inherits Component
        Private _caption As String = ""
        Friend Owner As NavBarControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1
        ''' <summary>
        ''' AllowHtmlString is never read here, so captions show any tags as plain text; in
        ''' DevExpress it lets HTML tags format the caption.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
        Public ReadOnly Property ImageOptions As New DevExpress.XtraBars.BarItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHotTracked As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Owner IsNot Nothing Then Owner.RefreshView()
            End Set
        End Property
    End Class

    Public Class NavBarItem
        Inherits NavElement
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Friend Sub RaiseClick(link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public Property Visible As Boolean = True
    End Class

    Public Class NavLinkCollection
        Inherits List(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Friend Sub New(group As NavBarGroup)
            _group = group
        End Sub
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
        Public Overloads Sub Add(link As NavBarItemLink)
            link.Group = _group
            MyBase.Add(link)
            _group.Changed()
        End Sub
        Public Overloads Sub AddRange(links As NavBarItemLink())
            For Each l In links
                l.Group = _group
                MyBase.Add(l)
            Next
            _group.Changed()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _group.Changed()
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits NavElement
        Private _expanded As Boolean = True
        Public Sub New()
            ItemLinks = New NavLinkCollection(Me)
        End Sub
        Public Sub New(caption As String)
            Me.New()
            Me.Caption = caption
        End Sub
        Public ReadOnly Property ItemLinks As NavLinkCollection
        Public Property GroupStyle As Object
        Public Property ControlContainer As Control
        Public Property Visible As Boolean = True
        Public ReadOnly Property AppearanceBackground As New AppearanceObject()
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property
        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.RefreshView()
        End Sub
    End Class

    Public Class NavGroupCollection
        Inherits List(Of NavBarGroup)
        Private ReadOnly _owner As NavBarControl
        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup()
            Add(g)
            Return g
        End Function
        Public Overloads Sub Add(g As NavBarGroup)
            If Contains(g) Then Return
            MyBase.Add(g)
            g.Owner = _owner
            If _owner.ActiveGroup Is Nothing Then _owner.ActiveGroup = g
            _owner.RefreshView()
        End Sub
        Public Overloads Sub AddRange(gs As NavBarGroup())
            For Each g In gs
                Add(g)
            Next
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _owner.ActiveGroup = Nothing
            _owner.RefreshView()
        End Sub
    End Class

    Public Class NavItemCollection
        Inherits List(Of NavBarItem)
        Private ReadOnly _owner As NavBarControl
        Friend Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        Public Overloads Function Add() As NavBarItem
            Dim i As New NavBarItem()
            Add(i)
            Return i
        End Function
        Public Overloads Sub Add(i As NavBarItem)
            If Contains(i) Then Return
            MyBase.Add(i)
            i.Owner = _owner
        End Sub
        Public Overloads Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
        Public Property ShowGroupImageInHeader As Boolean
    End Class

    ''' <summary>Group headers stacked top to bottom; the active group shows its links, a header click makes its group active.</summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize
        Private _active As NavBarGroup
        Private _init As Boolean
        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Public Sub New()
            Groups = New NavGroupCollection(Me)
            Items = New NavItemCollection(Me)
            Controls.Add(_flow)
        End Sub
        Public Event LinkClicked As NavBarLinkEventHandler
        Public ReadOnly Property Groups As NavGroupCollection
        Public ReadOnly Property Items As NavItemCollection
        ''' <summary>
        ''' PaintStyleKind here only decides whether group headers show an image; in DevExpress it
        ''' picks the whole view, such as the Explorer Bar or Navigation Pane look.
        ''' </summary>
        Public Property PaintStyleKind As NavBarViewKind
        Public Property View As Object
        ''' <summary>
        ''' SmallImages and LargeImages are stored but never read, so image indexes such as
        ''' LargeImageIndex draw nothing here, unlike DevExpress, which takes those images from
        ''' these lists.
        ''' </summary>
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property ActiveGroup As NavBarGroup
            Get
                Return _active
            End Get
            Set(value As NavBarGroup)
                If value Is _active Then Return
                _active = value
                RefreshView()
            End Set
        End Property

        Friend Sub RefreshView()
            If _init Then Return
            _flow.SuspendLayout()
            _flow.Controls.Clear()
            Dim w = Math.Max(80, _flow.ClientSize.Width - SystemInformation.VerticalScrollBarWidth)
            For Each gr In Groups
                If Not gr.Visible Then Continue For
                Dim g = gr
                Dim h As New Button With {.Text = g.Caption, .Width = w, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft, .FlatStyle = FlatStyle.Flat, .Font = New Font(Font, FontStyle.Bold)}
                If OptionsNavPane.ShowGroupImageInHeader OrElse PaintStyleKind <> NavBarViewKind.NavigationPane Then h.Image = If(g.SmallImage, g.LargeImage)
                h.ImageAlign = ContentAlignment.MiddleRight
                AddHandler h.Click, Sub() ActiveGroup = g
                _flow.Controls.Add(h)
                ' Only the active group lists its links, and Expanded is never read for this; in
                ' DevExpress the Explorer Bar view shows the links of every expanded group at
                ' once, and a header click toggles that group.
                If g Is _active Then
                    For Each lk In g.ItemLinks
                        If Not lk.Visible OrElse Not lk.Item.Visible Then Continue For
                        Dim link = lk
                        Dim l As New LinkLabel With {.Text = link.Caption, .Width = w - 16, .Height = 22, .Margin = New Padding(16, 1, 0, 1), .Image = link.Item.SmallImage, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleLeft, .Enabled = link.Item.Enabled}
                        If l.Image IsNot Nothing Then l.Padding = New Padding(l.Image.Width + 2, 0, 0, 0)
                        AddHandler l.Click, Sub() PerformClick(link)
                        _flow.Controls.Add(l)
                    Next
                    ' GroupStyle is ignored, so a container that is set shows below the group's
                    ' links; in DevExpress a group shows its ControlContainer only when its
                    ' GroupStyle is ControlContainer, and then in place of links.
                    If g.ControlContainer IsNot Nothing Then _flow.Controls.Add(g.ControlContainer)
                End If
            Next
            _flow.ResumeLayout()
        End Sub

        ''' <summary>What a click on a link does: its group becomes active, then the item's and the control's LinkClicked are raised.</summary>
        Public Sub PerformClick(link As NavBarItemLink)
            If link.Group IsNot Nothing AndAlso Groups.Contains(link.Group) Then ActiveGroup = link.Group
            link.Item.RaiseClick(link)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            RefreshView()
        End Sub
        Public Sub BeginUpdate()
            _init = True
        End Sub
        Public Sub EndUpdate()
            _init = False
            RefreshView()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

End Namespace
