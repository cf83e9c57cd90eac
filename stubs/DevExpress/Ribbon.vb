' Stand-in for DevExpress.XtraBars.Ribbon (not available here): ribbon form, ribbon, pages, groups and status bar built on a TabControl of tool strips.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon

    <Flags> Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum
    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        Office2019
        TabletOffice
        OfficeUniversal
        MacOffice
    End Enum
    Public Enum RibbonControlColorScheme
        [Default]
        Yellow
        Blue
        Green
        Orange
        Purple
        Red
        Teal
        Black
        DarkBlue
    End Enum
    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    ''' <summary>A form with a ribbon on top.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        ' The title shows the ribbon's document caption beside the caption the form is given.
        Private _caption As String
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                _caption = value
                ShowCaption()
            End Set
        End Property
        Friend Sub ShowCaption()
            Dim doc = If(Ribbon Is Nothing, "", Ribbon.ApplicationDocumentCaption)
            MyBase.Text = If(doc = "", _caption, doc & " - " & _caption)
        End Sub
    End Class

    Public Class RibbonPageGroupEventArgs
        Inherits EventArgs
        Public Sub New(group As RibbonPageGroup)
            PageGroup = group
        End Sub
        Public ReadOnly Property PageGroup As RibbonPageGroup
    End Class
    Public Delegate Sub RibbonPageGroupEventHandler(sender As Object, e As RibbonPageGroupEventArgs)

    ''' <summary>A captioned group of links on a ribbon page, shown as one tool strip.</summary>
    Public Class RibbonPageGroup
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Box As GroupBox
        Friend Strip As ToolStrip
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
            AddHandler ItemLinks.Changed, Sub() RefreshView()
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub
        Public Event CaptionButtonClick As RibbonPageGroupEventHandler
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Page As RibbonPage
        Private _showCaptionButton As Boolean = True
        Public Property ShowCaptionButton As Boolean
            Get
                Return _showCaptionButton
            End Get
            Set(value As Boolean)
                _showCaptionButton = value
                RefreshView()
            End Set
        End Property
        Public Property AllowTextClipping As Boolean = True
        Public Property State As Object
        Public Property SuperTip As SuperToolTip
        Public Property Glyph As Image
        Public Property KeyTip As String
        Public Property MergeOrder As Integer
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Box IsNot Nothing Then Box.Text = _text
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Box IsNot Nothing Then Box.Visible = value
            End Set
        End Property
        Friend Function GetView() As Control
            If Box Is Nothing Then
                Box = New GroupBox With {.Text = _text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Visible = _visible, .Padding = New Padding(1), .Margin = New Padding(1, 0, 1, 0)}
                Strip = New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True, .Location = New Point(2, 14), .CanOverflow = False, .BackColor = Color.Transparent}
                Box.Controls.Add(Strip)
                RefreshView()
            End If
            Return Box
        End Function
        Friend Sub RefreshView()
            If Strip Is Nothing Then Return
            BarsUi.Fill(Strip.Items, ItemLinks, False)
            If _showCaptionButton Then
                Dim cb As New ToolStripButton("...") With {.ToolTipText = _text}
                AddHandler cb.Click, Sub() RaiseEvent CaptionButtonClick(Me, New RibbonPageGroupEventArgs(Me))
                Strip.Items.Add(cb)
            End If
            Strip.AutoSize = False
            BarsUi.FitStrip(Strip)
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits List(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage
        Friend Sub New(page As RibbonPage)
            _page = page
        End Sub
        Public Overloads Sub Add(g As RibbonPageGroup)
            MyBase.Add(g)
            g.Page = _page
            _page.RefreshView()
        End Sub
        Public Overloads Sub AddRange(gs As RibbonPageGroup())
            For Each g In gs
                MyBase.Add(g)
                g.Page = _page
            Next
            _page.RefreshView()
        End Sub
        Public Overloads Sub Remove(g As RibbonPageGroup)
            MyBase.Remove(g)
            _page.RefreshView()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _page.RefreshView()
        End Sub
        Public Overloads Sub Insert(index As Integer, g As RibbonPageGroup)
            MyBase.Insert(index, g)
            g.Page = _page
            _page.RefreshView()
        End Sub
        Public Function GetGroupByName(name As String) As RibbonPageGroup
            Return Me.FirstOrDefault(Function(g) g.Name = name)
        End Function
    End Class

    ''' <summary>A ribbon page: a tab showing its groups side by side.</summary>
    Public Class RibbonPage
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Tab As TabPage
        Private _flow As FlowLayoutPanel
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        ''' <summary>
        ''' ReduceOperations is only kept as a list in this stub and nothing reads it. DevExpress
        ''' applies these operations to shrink a page's groups as the ribbon gets narrower.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public Property Name As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' KeyTip is stored only, so no key tips appear here. DevExpress shows them when the Alt
        ''' key is pressed.
        ''' </summary>
        Public Property KeyTip As String
        Public Property Image As Image
        Public Property ContextSpecifier As Object
        Public Property MergeOrder As Integer
        Friend Property OwnerRibbon As RibbonControl
        Public Property Category As RibbonPageCategory
        Public ReadOnly Property Ribbon As RibbonControl
            Get
                If OwnerRibbon IsNot Nothing Then Return OwnerRibbon
                If Category IsNot Nothing Then Return Category.Ribbon
                Return Nothing
            End Get
        End Property
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Tab IsNot Nothing Then Tab.Text = _text
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.RefreshTabs()
            End Set
        End Property
        Friend Function GetView() As TabPage
            If Tab Is Nothing Then
                Tab = New TabPage(_text) With {.Tag = Me}
                _flow = New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                Tab.Controls.Add(_flow)
                RefreshView()
            End If
            Return Tab
        End Function
        Friend Sub RefreshView()
            If _flow Is Nothing Then Return
            _flow.SuspendLayout()
            _flow.Controls.Clear()
            For Each g In Groups
                _flow.Controls.Add(g.GetView())
            Next
            _flow.ResumeLayout()
        End Sub
        Public Function GetGroupByName(name As String) As RibbonPageGroup
            Return Groups.GetGroupByName(name)
        End Function
    End Class

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class
    Public Enum ReduceOperationBehavior
        [Single]
        UntilAvailable
    End Enum
    Public Enum ReduceOperationType
        LargeButtons
        SmallButtonsWithText
        ButtonGroups
        Gallery
        CollapseGroup
    End Enum

    Public Class RibbonPageCollection
        Inherits List(Of RibbonPage)
        Private ReadOnly _changed As Action(Of RibbonPage, Boolean)
        Friend Sub New(changed As Action(Of RibbonPage, Boolean))
            _changed = changed
        End Sub
        Public Overloads Sub Add(p As RibbonPage)
            MyBase.Add(p)
            _changed(p, True)
        End Sub
        Public Overloads Sub AddRange(ps As RibbonPage())
            For Each p In ps
                Add(p)
            Next
        End Sub
        Public Overloads Sub Insert(index As Integer, p As RibbonPage)
            MyBase.Insert(index, p)
            _changed(p, True)
        End Sub
        Public Overloads Sub Remove(p As RibbonPage)
            If MyBase.Remove(p) Then _changed(p, False)
        End Sub
        Public Overloads Sub Clear()
            For Each p In ToArray()
                Remove(p)
            Next
        End Sub
        Public Function GetPageByText(text As String) As RibbonPage
            Return Me.FirstOrDefault(Function(p) p.Text = text)
        End Function
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return GetPageByText(text)
            End Get
        End Property
        Default Public Overloads Property Item(index As Integer) As RibbonPage
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As RibbonPage)
                MyBase.Item(index) = value
            End Set
        End Property
    End Class

    ''' <summary>A coloured set of pages (contextual tabs) that can be shown and hidden together.</summary>
    Public Class RibbonPageCategory
        Inherits Component
        Implements IEnumerable
        Private _visible As Boolean = True
        Private _text As String = ""
        Public Sub New()
            Pages = New RibbonPageCollection(Sub(p, added)
                                                 If added Then p.Category = Me
                                                 If Ribbon IsNot Nothing Then Ribbon.RefreshTabs()
                                             End Sub)
        End Sub
        Public Sub New(text As String, color As Color)
            Me.New()
            _text = text
            Me.Color = color
        End Sub
        Public Sub New(text As String, color As Color, visible As Boolean)
            Me.New(text, color)
            _visible = visible
        End Sub
        Public ReadOnly Property Pages As RibbonPageCollection
        Public Property Name As String = ""
        Public Property Color As Color
        Public Property AutoStretchPageHeaders As Boolean
        Public Property Control As Control
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
        Friend Property Ribbon As RibbonControl
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.RefreshTabs()
            End Set
        End Property
        ''' <summary>The category holding pages added straight to the ribbon plus all categories.</summary>
        Public Overridable ReadOnly Property Collection As List(Of RibbonPageCategory)
            Get
                Return New List(Of RibbonPageCategory)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Collection.GetEnumerator()
        End Function
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits List(Of RibbonPageCategory)
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Overloads Sub Add(c As RibbonPageCategory)
            If Contains(c) Then Return
            MyBase.Add(c)
            c.Ribbon = _ribbon
            _ribbon.RefreshTabs()
        End Sub
        Public Overloads Sub AddRange(cs As RibbonPageCategory())
            For Each c In cs
                Add(c)
            Next
        End Sub
        Public Overloads Sub Remove(c As RibbonPageCategory)
            If MyBase.Remove(c) Then _ribbon.RefreshTabs()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _ribbon.RefreshTabs()
        End Sub
        Public Function GetCategoryByName(name As String) As RibbonPageCategory
            Return Me.FirstOrDefault(Function(c) c.Name = name)
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As RibbonPageCategory
            Get
                Return GetCategoryByName(name)
            End Get
        End Property
        Default Public Overloads Property Item(index As Integer) As RibbonPageCategory
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As RibbonPageCategory)
                MyBase.Item(index) = value
            End Set
        End Property
    End Class

    Public Class RibbonTotalPageCategory
        Inherits RibbonPageCategory
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        ''' <summary>Every category of the ribbon.</summary>
        Public Overrides ReadOnly Property Collection As List(Of RibbonPageCategory)
            Get
                Return New List(Of RibbonPageCategory)(_ribbon.PageCategories)
            End Get
        End Property
    End Class

    ''' <summary>The ribbon items' manager: keeps items and hands out ids.</summary>
    Public Class RibbonBarManager
        Inherits BarManager
        Public Sub New(ribbon As RibbonControl)
            Me.Ribbon = ribbon
        End Sub
        Public ReadOnly Property Ribbon As RibbonControl
    End Class


    ''' <summary>The ribbon: an application button and a tab per visible page, each page a row of group tool strips.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly _top As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _appButton As New ToolStripButton("File")
        Private _selected As RibbonPage
        Private _wanted As RibbonPage
        Private _syncing As Boolean
        Private _showAppButton As DefaultBoolean = DefaultBoolean.Default

        Public Sub New()
            Manager = New RibbonBarManager(Me)
            Pages = New RibbonPageCollection(Sub(p, added)
                                                 If added Then p.OwnerRibbon = Me
                                                 RefreshTabs()
                                             End Sub)
            PageCategories = New RibbonPageCategoryCollection(Me)
            TotalPageCategory = New RibbonTotalPageCategory(Me)
            QuickToolbarItemLinks = New BarItemLinkCollection(Me)
            PageHeaderItemLinks = New BarItemLinkCollection(Me)
            AddHandler QuickToolbarItemLinks.Changed, Sub() RefreshQuickToolbar()
            AddHandler PageHeaderItemLinks.Changed, Sub() RefreshQuickToolbar()
            ExpandCollapseItem = New BarButtonItem() With {.Name = "ExpandCollapseItem", .Visibility = BarItemVisibility.Never}
            Dock = DockStyle.Top
            Height = 143
            Controls.Add(_tabs)
            Controls.Add(_top)
            _top.Items.Add(_appButton)
            AddHandler _appButton.Click, Sub() ShowApplicationButtonContent()
            AddHandler _tabs.SelectedIndexChanged, Sub()
                                                       If _syncing Then Return
                                                       _selected = If(_tabs.SelectedTab Is Nothing, Nothing, TryCast(_tabs.SelectedTab.Tag, RibbonPage))
                                                   End Sub
        End Sub

        Public Event ApplicationButtonClick As EventHandler

        Public ReadOnly Property Manager As RibbonBarManager
        Public ReadOnly Property Items As BarItems
            Get
                Return Manager.Items
            End Get
        End Property
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property PageCategories As RibbonPageCategoryCollection
        Public ReadOnly Property TotalPageCategory As RibbonPageCategory
        Public ReadOnly Property QuickToolbarItemLinks As BarItemLinkCollection
        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
        Public Property ToolTipController As Object
        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property MaxItemId As Integer
            Get
                Return Manager.MaxItemId
            End Get
            Set(value As Integer)
                Manager.MaxItemId = value
            End Set
        End Property
        ''' <summary>
        ''' RibbonStyle and ColorScheme are stored only and change nothing on screen in this stub.
        ''' In DevExpress they set the ribbon's look.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property ApplicationCaption As String = ""
        Private _documentCaption As String = ""
        Public Property ApplicationDocumentCaption As String
            Get
                Return _documentCaption
            End Get
            Set(value As String)
                _documentCaption = If(value, "")
                TryCast(FindForm(), RibbonForm)?.ShowCaption()
            End Set
        End Property
        ''' <summary>
        ''' ShowPageHeadersMode is stored only, so the TabControl always shows its tab headers here
        ''' whatever the mode. In DevExpress, Hide hides the page headers.
        ''' </summary>
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property Toolbar As Object
        Public Property TransparentEditors As Boolean
        Public Property AutoHideEmptyItems As Boolean
        ''' <summary>
        ''' Minimized is a plain stored value in this stub, and setting it leaves the ribbon
        ''' expanded. In DevExpress it collapses the ribbon to its page headers.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Property StatusBar As RibbonStatusBar
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ShowApplicationButton As DefaultBoolean
            Get
                Return _showAppButton
            End Get
            Set(value As DefaultBoolean)
                _showAppButton = value
                _appButton.Available = value <> DefaultBoolean.False
                UpdateTop()
            End Set
        End Property

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                _wanted = value
                If value IsNot Nothing AndAlso value.Tab IsNot Nothing AndAlso _tabs.TabPages.Contains(value.Tab) Then
                    _tabs.SelectedTab = value.Tab
                    _selected = value
                    _wanted = Nothing
                End If
            End Set
        End Property

        ''' <summary>Pages shown now: the ribbon's own pages, then the pages of each visible category.</summary>
        Public Function GetVisiblePages() As List(Of RibbonPage)
            Dim r As New List(Of RibbonPage)
            r.AddRange(Pages.Where(Function(p) p.Visible))
            For Each c In PageCategories
                If c.Visible Then r.AddRange(c.Pages.Where(Function(p) p.Visible))
            Next
            Return r
        End Function

        Friend Sub RefreshTabs()
            Dim visible = GetVisiblePages()
            _syncing = True
            Try
                _tabs.SuspendLayout()
                Dim wanted = visible.Select(Function(p) p.GetView()).ToList()
                For Each t In _tabs.TabPages.Cast(Of TabPage).ToArray()
                    If Not wanted.Contains(t) Then _tabs.TabPages.Remove(t)
                Next
                For i = 0 To wanted.Count - 1
                    Dim idx = _tabs.TabPages.IndexOf(wanted(i))
                    If idx <> i Then
                        If idx >= 0 Then _tabs.TabPages.Remove(wanted(i))
                        _tabs.TabPages.Insert(i, wanted(i))
                    End If
                Next
                _tabs.ResumeLayout()
                If _wanted IsNot Nothing AndAlso visible.Contains(_wanted) Then
                    _tabs.SelectedTab = _wanted.Tab
                    _wanted = Nothing
                ElseIf _selected IsNot Nothing AndAlso visible.Contains(_selected) Then
                    _tabs.SelectedTab = _selected.Tab
                End If
            Finally
                _syncing = False
            End Try
            _selected = If(_tabs.SelectedTab Is Nothing, Nothing, TryCast(_tabs.SelectedTab.Tag, RibbonPage))
        End Sub

        Private Sub UpdateTop()
            _top.Visible = _top.Items.Cast(Of ToolStripItem).Any(Function(i) i.Available)
            _top.PerformLayout()
        End Sub

        Private Sub RefreshQuickToolbar()
            For Each it In _top.Items.Cast(Of ToolStripItem).ToArray()
                If it IsNot _appButton Then _top.Items.Remove(it)
            Next
            For Each links In {QuickToolbarItemLinks, PageHeaderItemLinks}
                Dim tmp As New ToolStrip()
                BarsUi.Fill(tmp.Items, links, False)
                For Each it In tmp.Items.Cast(Of ToolStripItem).ToArray()
                    If links Is PageHeaderItemLinks Then it.Alignment = ToolStripItemAlignment.Right
                    _top.Items.Add(it)
                Next
            Next
            UpdateTop()
        End Sub

        ''' <summary>Raises ApplicationButtonClick, then shows the drop-down control: a menu below the button or a backstage view over the form.</summary>
        Public Sub ShowApplicationButtonContent()
            RaiseEvent ApplicationButtonClick(Me, EventArgs.Empty)
            Dim menu = TryCast(ApplicationButtonDropDownControl, PopupMenu)
            If menu IsNot Nothing Then
                menu.ShowPopup(_top.PointToScreen(New Point(_appButton.Bounds.Left, _appButton.Bounds.Bottom)))
                Return
            End If
            Dim bv = TryCast(ApplicationButtonDropDownControl, BackstageViewControl)
            If bv IsNot Nothing Then bv.ShowOver(FindForm())
            Dim pc = TryCast(ApplicationButtonDropDownControl, PopupControlContainer)
            If pc IsNot Nothing Then pc.ShowPopup(_top.PointToScreen(New Point(_appButton.Bounds.Left, _appButton.Bounds.Bottom)))
        End Sub


        ''' <summary>
        ''' This is empty in the stub. In DevExpress, ForceInitialize makes the control finish its
        ''' initialization at once.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub
        ''' <summary>
        ''' BeginInit does nothing here, so page and category changes made before EndInit still
        ''' refresh the tabs one by one. DevExpress holds such updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshTabs()
        End Sub
    End Class

    ''' <summary>The status bar under a ribbon form: its links in a tool strip.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
            AddHandler ItemLinks.Changed, Sub() BarsUi.Fill(Items, ItemLinks, False)
            Dock = DockStyle.Bottom
            SizingGrip = False
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Ribbon As RibbonControl
    End Class

    Public Class ApplicationMenu
        Inherits PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' ShowRightPane is stored only, and this stub never shows a right pane. A DevExpress
        ''' application menu shows one when this is set.
        ''' </summary>
        Public Property ShowRightPane As Boolean
    End Class

End Namespace
