' Stand-in for DevExpress.XtraBars (not available here): bar items, links, bar manager and popup menus built on Windows Forms tool strips.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum
    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum
    Public Enum CheckBoxVisibility
        None
        BeforeText
        AfterText
    End Enum
    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum
    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum
    <Flags> Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        PaintStyle = 2
        Glyph = 4
        Width = 8
        KeyTip = 16
    End Enum
    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Sub New(key1 As Keys, key2 As Keys)
            Me.Key = key1
            SecondKey = key2
        End Sub
        Public Property Key As Keys
        Public Property SecondKey As Keys
        Public Shared ReadOnly Empty As New BarShortcut()
    End Class

    Public Class BarItemImageOptions
        Friend Owner As BarItem
        Private _image, _largeImage As Image
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If Owner IsNot Nothing Then Owner.UpdateViews()
            End Set
        End Property
        Public Property LargeImage As Image
            Get
                Return _largeImage
            End Get
            Set(value As Image)
                _largeImage = value
                If Owner IsNot Nothing Then Owner.UpdateViews()
            End Set
        End Property
        ''' <summary>
        ''' SvgImage is stored only: views draw Image or LargeImage, so an item that has only an SVG
        ''' shows no picture here, unlike DevExpress, which renders the SVG glyph.
        ''' </summary>
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property AllowStubGlyph As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' ImageIndex and LargeImageIndex are never looked up in the manager's Images, so glyphs
        ''' given by index are not drawn in this stub, unlike DevExpress, which takes them from that
        ''' collection.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SvgImageSize As Size
        Public Property ImageUri As Object
    End Class

    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    ''' <summary>A command shown by links in ribbons, bars and menus. Each link is drawn by a tool-strip item.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _manager As BarManager
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Sub New()
            ImageOptions = New BarItemImageOptions With {.Owner = Me}
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.New()
            Me.Manager = manager
            _caption = caption
        End Sub
        Public Sub New(manager As BarManager)
            Me.New(manager, "")
        End Sub

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
                If value IsNot Nothing AndAlso Not value.Items.Contains(Me) Then value.Items.Add(Me)
            End Set
        End Property
        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                UpdateViews()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property
        Public ReadOnly Property ImageOptions As BarItemImageOptions
        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property
        Public Property LargeGlyph As Image
            Get
                Return ImageOptions.LargeImage
            End Get
            Set(value As Image)
                ImageOptions.LargeImage = value
            End Set
        End Property
        Public Property ImageIndex As Integer
            Get
                Return ImageOptions.ImageIndex
            End Get
            Set(value As Integer)
                ImageOptions.ImageIndex = value
            End Set
        End Property
        Public Property AllowStubGlyph As DefaultBoolean
            Get
                Return ImageOptions.AllowStubGlyph
            End Get
            Set(value As DefaultBoolean)
                ImageOptions.AllowStubGlyph = value
            End Set
        End Property
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        ''' <summary>
        ''' ItemShortcut is kept, but no key handling reads it, so pressing the shortcut does
        ''' nothing in this stub, while DevExpress runs the item's click for it.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut = BarShortcut.Empty
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property Alignment As BarItemLinkAlignment
        ''' <summary>
        ''' PaintStyle and Width are stored only: UpdateView shows image and text whenever both
        ''' exist, unlike DevExpress, where PaintStyle chooses caption, glyph or both and Width
        ''' sizes the link.
        ''' </summary>
        Public Property PaintStyle As BarItemPaintStyle
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property Border As Object
        Public Property Width As Integer
        ''' <summary>
        ''' These appearance objects are never applied to the tool-strip items, so fonts and colours
        ''' set on them do not show in this stub, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property ItemAppearance As New StateAppearances()
        Public ReadOnly Property ItemInMenuAppearance As New StateAppearances()
        Public ReadOnly Property Appearance As New AppearanceObject()

        ''' <summary>Links of this item in every container.</summary>
        Public ReadOnly Property Links As New List(Of BarItemLink)

        ''' <summary>Raises ItemPress then ItemClick, as a click on one of its links does.</summary>
        Public Sub PerformClick()
            PerformClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub
        Public Overridable Sub PerformClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemPress(Me, e)
            OnClick(link)
            RaiseEvent ItemClick(Me, e)
        End Sub
        Protected Overridable Sub OnClick(link As BarItemLink)
        End Sub
        Public Sub Refresh()
            UpdateViews()
        End Sub

        ''' <summary>The tool-strip item that shows one link of this item.</summary>
        Friend Overridable Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim b As ToolStripItem
            If inMenu Then
                b = New ToolStripMenuItem()
            Else
                b = New ToolStripButton()
            End If
            AddHandler b.Click, Sub() PerformClick(link)
            Return b
        End Function

        Friend Function GetView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v = CreateView(link, inMenu)
            v.Tag = link
            Views.Add(v)
            UpdateView(v)
            Return v
        End Function

        Friend Sub UpdateViews()
            For Each v In Views.ToArray()
                UpdateView(v)
            Next
        End Sub

        Friend Overridable Sub UpdateView(v As ToolStripItem)
            Dim link = TryCast(v.Tag, BarItemLink)
            v.Text = If(link IsNot Nothing, link.Caption, _caption)
            ' When AllowHtmlText is not False (Default included), tags are stripped rather than
            ' rendered, so "<b>Save</b>" shows as plain "Save"; DevExpress renders the HTML
            ' formatting instead.
            If AllowHtmlText <> DefaultBoolean.False AndAlso v.Text.Contains("<") Then v.Text = Text.RegularExpressions.Regex.Replace(v.Text, "</?[A-Za-z][^>]*>", "")
            v.Enabled = _enabled
            ' Only Never hides a view here: OnlyInCustomizing counts as shown, whereas in
            ' DevExpress such an item appears only while the bars are being customized.
            v.Available = _visibility <> BarItemVisibility.Never AndAlso (link Is Nothing OrElse link.Visible)
            Dim large = RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large OrElse (ImageOptions.LargeImage IsNot Nothing AndAlso (RibbonStyle And DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large) <> 0)
            Dim img = If(large AndAlso ImageOptions.LargeImage IsNot Nothing, ImageOptions.LargeImage, If(ImageOptions.Image, ImageOptions.LargeImage))
            If img IsNot Nothing Then
                v.Image = img
                v.DisplayStyle = If(String.IsNullOrEmpty(v.Text), ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
            End If
            If img IsNot Nothing AndAlso large AndAlso Not TypeOf v Is ToolStripMenuItem AndAlso Not TypeOf v.Owner Is StatusStrip Then
                v.TextImageRelation = TextImageRelation.ImageAboveText
                v.ImageScaling = ToolStripItemImageScaling.None
                Dim ts = TextRenderer.MeasureText(v.Text, v.Font)
                v.AutoSize = False
                v.Size = New Size(Math.Max(ts.Width, img.Width) + 8, img.Height + ts.Height + 4)
            End If
            v.ToolTipText = If(String.IsNullOrEmpty(Hint), Nothing, Hint)
            v.Alignment = If(Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            If v.Owner IsNot Nothing AndAlso Not v.Owner.AutoSize Then BarsUi.FitStrip(v.Owner)
        End Sub

        Friend Sub ForgetView(v As ToolStripItem)
            Views.Remove(v)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Private _down As Boolean
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            MyBase.New(manager, caption)
            Me.ImageIndex = imageIndex
        End Sub
        Private _style As BarButtonStyle
        Private _dropDown As Object
        Public Property ActAsDropDown As Boolean
        Public Property ButtonStyle As BarButtonStyle
            Get
                Return _style
            End Get
            Set(value As BarButtonStyle)
                _style = value
                RebuildViews()
            End Set
        End Property
        Public Property DropDownControl As Object
            Get
                Return _dropDown
            End Get
            Set(value As Object)
                _dropDown = value
                RebuildViews()
            End Set
        End Property
        ' Set after the links are shown, the style or menu re-creates their tool-strip items (a split button for a menu).
        Private Sub RebuildViews()
            For Each v In Views.ToArray()
                Dim owner = v.Owner
                Dim i = If(owner Is Nothing OrElse TypeOf v Is ToolStripMenuItem, -1, owner.Items.IndexOf(v))
                If i < 0 Then Continue For
                ForgetView(v)
                owner.Items.Insert(i, GetView(TryCast(v.Tag, BarItemLink), False))
                owner.Items.Remove(v)
            Next
        End Sub
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
        ''' <summary>
        ''' CloseSubMenuOnClick is not read by this stub; in DevExpress, False keeps the submenu
        ''' open after the item is clicked.
        ''' </summary>
        Public Property CloseSubMenuOnClick As Boolean = True
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                If _down = value Then Return
                _down = value
                UpdateViews()
            End Set
        End Property
        Protected Overrides Sub OnClick(link As BarItemLink)
            If ButtonStyle = BarButtonStyle.Check OrElse ButtonStyle = BarButtonStyle.CheckDropDown Then
                ' Only this button toggles: other buttons with the same non-zero GroupIndex are
                ' not released, unlike DevExpress, which keeps just one button of a group down.
                If GroupIndex = 0 OrElse Not _down OrElse AllowAllUp Then Down = Not _down
            End If
        End Sub
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim menu = TryCast(DropDownControl, PopupMenu)
            If ButtonStyle = BarButtonStyle.DropDown AndAlso menu IsNot Nothing AndAlso Not inMenu Then
                Dim b As New ToolStripSplitButton()
                If ActAsDropDown Then
                    AddHandler b.ButtonClick, Sub() b.ShowDropDown()
                Else
                    AddHandler b.ButtonClick, Sub() PerformClick(link)
                End If
                AddHandler b.DropDownOpening, Sub() menu.FillMenu(b.DropDownItems)
                b.DropDownItems.Add(New ToolStripMenuItem(""))
                Return b
            End If
            Return MyBase.CreateView(link, inMenu)
        End Function
        Friend Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            If TypeOf v Is ToolStripButton Then DirectCast(v, ToolStripButton).Checked = _down
            If TypeOf v Is ToolStripMenuItem Then DirectCast(v, ToolStripMenuItem).Checked = _down
        End Sub
    End Class


    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub
        Public Sub New(manager As BarManager, checked As Boolean)
            MyBase.New(manager, "")
            _checked = checked
        End Sub
        Public Event CheckedChanged As ItemClickEventHandler
        Public Property CheckBoxVisibility As CheckBoxVisibility
        ''' <summary>
        ''' GroupIndex is stored only: checking one BarCheckItem does not uncheck the others of its
        ''' group, unlike DevExpress, where items that share a non-zero GroupIndex act as radio
        ''' options.
        ''' </summary>
        Public Property GroupIndex As Integer
        Public Property CheckStyle As Object
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                UpdateViews()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, If(Links.Count > 0, Links(0), Nothing)))
            End Set
        End Property
        Protected Overrides Sub OnClick(link As BarItemLink)
            Checked = Not _checked
        End Sub
        Friend Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            If TypeOf v Is ToolStripButton Then DirectCast(v, ToolStripButton).Checked = _checked
            If TypeOf v Is ToolStripMenuItem Then DirectCast(v, ToolStripMenuItem).Checked = _checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub
        ''' <summary>
        ''' AutoSize, TextAlignment and the indents are stored only; the label keeps
        ''' ToolStripLabel's own sizing and alignment, unlike DevExpress, where they set the static
        ''' item's width and text placement.
        ''' </summary>
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property TextAlignment As StringAlignment
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim l As New ToolStripLabel()
            AddHandler l.Click, Sub() PerformClick(link)
            Return l
        End Function
    End Class

    Public Class BarHeaderItem
        Inherits BarStaticItem
        Public Property MultiColumn As DefaultBoolean
    End Class

    ''' <summary>An item holding its own list of links: shown as a drop-down.</summary>
    Public Class BarLinkContainerItem
        Inherits BarItem
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
            AddHandler ItemLinks.Changed, Sub() UpdateViews()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.New()
            Me.Manager = manager
            Me.Caption = caption
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(Me)
        Public Property MenuDrawMode As Object
        Public Event Popup As EventHandler
        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
        Public Sub AddItems(ParamArray items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem
            If inMenu Then
                d = New ToolStripMenuItem()
            Else
                d = New ToolStripDropDownButton()
            End If
            AddHandler d.DropDownOpening, Sub()
                                              RaiseEvent Popup(Me, EventArgs.Empty)
                                          End Sub
            AddHandler d.Click, Sub() PerformClick(link)
            Return d
        End Function
        Friend Overrides Sub UpdateView(v As ToolStripItem)
            MyBase.UpdateView(v)
            Dim d = TryCast(v, ToolStripDropDownItem)
            If d IsNot Nothing Then BarsUi.Fill(d.DropDownItems, ItemLinks, True)
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarLinkContainerItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            MyBase.New(manager, caption)
            Me.ImageIndex = imageIndex
        End Sub
    End Class

    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            ' Shown as a drop-down menu of its links in this stub, unlike DevExpress, where a
            ' button group lays its buttons side by side.
            Return MyBase.CreateView(link, True)
        End Function
    End Class

    ''' <summary>A list of strings shown as menu entries; a click selects the entry and raises ListItemClick.</summary>
    Public Class BarListItem
        Inherits BarItem
        Public ReadOnly Property Strings As New List(Of String)
        Public Property ItemIndex As Integer = -1
        Public Property ShowChecks As Boolean
        ''' <summary>
        ''' DataSource and DisplayMember are never read: only Strings fills the menu, unlike
        ''' DevExpress, which can list the entries of a bound data source.
        ''' </summary>
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Event ListItemClick As ListItemClickEventHandler
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
            AddHandler d.DropDownOpening, Sub()
                                              d.DropDownItems.Clear()
                                              For i = 0 To Strings.Count - 1
                                                  Dim idx = i
                                                  Dim m As New ToolStripMenuItem(Strings(i)) With {.Checked = ShowChecks AndAlso i = ItemIndex}
                                                  AddHandler m.Click, Sub()
                                                                          ItemIndex = idx
                                                                          RaiseEvent ListItemClick(Me, New ListItemClickEventArgs(idx))
                                                                          PerformClick(link)
                                                                      End Sub
                                                  d.DropDownItems.Add(m)
                                              Next
                                          End Sub
            d.DropDownItems.Add(New ToolStripMenuItem(""))
            Return d
        End Function
    End Class
    Public Delegate Sub ListItemClickEventHandler(sender As Object, e As ListItemClickEventArgs)
    Public Class ListItemClickEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer)
            Me.Index = index
        End Sub
        Public ReadOnly Property Index As Integer
    End Class

    ''' <summary>An item showing an editor: its EditValue is kept here and shown and changed through the repository item's editor.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private _value As Object
        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, edit As DevExpress.XtraEditors.Repository.RepositoryItem)
            MyBase.New(manager, "")
            _edit = edit
        End Sub
        Public Event EditValueChanged As EventHandler
        Public Property EditWidth As Integer = 100
        ''' <summary>
        ''' EditHeight is not read: the host sizes the editor only by EditWidth, while DevExpress
        ''' also applies the height.
        ''' </summary>
        Public Property EditHeight As Integer
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value
                UpdateViews()
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value
                UpdateViews()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Return New BarEditHost(Me, link)
        End Function
        Friend Overrides Sub UpdateView(v As ToolStripItem)
            Dim h = TryCast(v, BarEditHost)
            If h Is Nothing Then
                MyBase.UpdateView(v)
                Return
            End If
            h.Enabled = Enabled
            h.Available = Visibility <> BarItemVisibility.Never
            h.Sync()
        End Sub
    End Class

    ''' <summary>Hosts the editor that a bar edit item's repository item makes.</summary>
    Friend Class BarEditHost
        Inherits ToolStripControlHost
        Private ReadOnly _item As BarEditItem
        Private _editor As Control
        Private _repo As Object
        Private _syncing As Boolean
        Public Sub New(item As BarEditItem, link As BarItemLink)
            MyBase.New(New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = Padding.Empty})
            _item = item
            ' Mono disposes a host's control from the finalizer thread, after the display is gone.
            GC.SuppressFinalize(Me)
        End Sub
        Private ReadOnly Property Panel As FlowLayoutPanel
            Get
                Return DirectCast(Control, FlowLayoutPanel)
            End Get
        End Property
        Friend Sub Sync()
            _syncing = True
            Try
                If _editor Is Nothing OrElse _repo IsNot _item.Edit Then
                    Panel.Controls.Clear()
                    _repo = _item.Edit
                    If Not String.IsNullOrEmpty(_item.Caption) Then Panel.Controls.Add(New Label With {.Text = _item.Caption, .AutoSize = True, .Anchor = AnchorStyles.Left, .TextAlign = ContentAlignment.MiddleLeft})
                    _editor = BarsUi.CreateEditor(_item.Edit)
                    _editor.Width = _item.EditWidth
                    AddHandler _editor.Validated, AddressOf EditorChanged
                    Dim be = TryCast(_editor, DevExpress.XtraEditors.BaseEdit)
                    If be IsNot Nothing Then AddHandler be.EditValueChanged, AddressOf EditorChanged Else AddHandler _editor.TextChanged, AddressOf EditorChanged
                    Panel.Controls.Add(_editor)
                End If
                BarsUi.SetEditorValue(_editor, _item.EditValue)
            Finally
                _syncing = False
            End Try
        End Sub
        Private Sub EditorChanged(sender As Object, e As EventArgs)
            If _syncing OrElse sender IsNot _editor Then Return
            _item.EditValue = BarsUi.GetEditorValue(_editor)
        End Sub
    End Class

    Public Class BarItemLink
        Private _caption As String
        Private _visible As Boolean = True
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefine As BarLinkUserDefines
        Public Property UserCaption As String
        ''' <summary>
        ''' KeyTip is stored only; no key tips appear when Alt is pressed, unlike the DevExpress
        ''' ribbon.
        ''' </summary>
        Public Property KeyTip As String
        Public Property Caption As String
            Get
                If _caption IsNot Nothing Then Return _caption
                Return Item.Caption
            End Get
            Set(value As String)
                _caption = value
                Item.UpdateViews()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Item.UpdateViews()
            End Set
        End Property
        Public ReadOnly Property Enabled As Boolean
            Get
                Return Item.Enabled
            End Get
        End Property
        ''' <summary>
        ''' Does nothing in this stub; DevExpress moves keyboard focus to the link.
        ''' </summary>
        Public Sub Focus()
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String)
            Me.Item = item
            Me.UserDefine = userDefine
            Me.UserCaption = caption
        End Sub
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean)
            Me.New(userDefine, item, caption)
            Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>The designer's full form: user defines, item, caption, begin group, most recently used, visible, width, glyph, paint style, key tip, drop-down key tip.</summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean, mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, glyph As Image, paintStyle As BarItemPaintStyle, Optional keyTip As String = Nothing, Optional dropDownKeyTip As String = Nothing)
            ' mostRecentlyUsed, visible, width, glyph, paintStyle and dropDownKeyTip are dropped
            ' here, so a link described as hidden is still shown and its own glyph is never used,
            ' unlike DevExpress.
            Me.New(userDefine, item, caption, beginGroup)
            Me.KeyTip = keyTip
        End Sub
        Public Property KeyTip As String
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefine As BarLinkUserDefines
        Public Property UserCaption As String
    End Class

    ''' <summary>Designer's list of link descriptions: each one added becomes a link in the owner's ItemLinks.</summary>
    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
        Private ReadOnly _links As Func(Of BarItemLinkCollection)
        Friend Sub New(owner As BarLinkContainerItem)
            _links = Function() owner.ItemLinks
        End Sub
        Friend Sub New(links As Func(Of BarItemLinkCollection))
            _links = links
        End Sub
        Public Overloads Sub Add(info As LinkPersistInfo)
            MyBase.Add(info)
            Dim l = _links().Add(info.Item, info.BeginGroup)
            If (info.UserDefine And BarLinkUserDefines.Caption) <> 0 Then l.Caption = info.UserCaption
            l.KeyTip = info.KeyTip
        End Sub
        Public Overloads Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Implements IEnumerable
        Private ReadOnly _list As New List(Of BarItemLink)
        Friend Event Changed As EventHandler
        Friend Sub New(owner As Object)
            Me.Owner = owner
        End Sub
        Public ReadOnly Property Owner As Object
        Public Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function
        Public Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item, beginGroup)
            _list.Add(l)
            item.Links.Add(l)
            RaiseEvent Changed(Me, EventArgs.Empty)
            Return l
        End Function
        Public Function Add(item As BarItem, keyTip As String) As BarItemLink
            Return Add(item, False, keyTip)
        End Function
        ''' <summary>
        ''' dropDownKeyTip and showCaption are ignored in this stub; only the key tip is copied onto
        ''' the new link.
        ''' </summary>
        Public Function Add(item As BarItem, beginGroup As Boolean, keyTip As String, Optional dropDownKeyTip As String = Nothing, Optional showCaption As Boolean = True) As BarItemLink
            Dim l = Add(item, beginGroup)
            l.KeyTip = keyTip
            Return l
        End Function
        Public Function Insert(index As Integer, item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item, False)
            _list.Insert(index, l)
            item.Links.Add(l)
            RaiseEvent Changed(Me, EventArgs.Empty)
            Return l
        End Function
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Dim l As New BarItemLink(i, False)
                _list.Add(l)
                i.Links.Add(l)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub Remove(link As BarItemLink)
            If _list.Remove(link) Then
                link.Item.Links.Remove(link)
                RaiseEvent Changed(Me, EventArgs.Empty)
            End If
        End Sub
        Public Sub Remove(item As BarItem)
            For Each l In _list.Where(Function(x) x.Item Is item).ToArray()
                Remove(l)
            Next
        End Sub
        Public Sub RemoveAt(index As Integer)
            Remove(_list(index))
        End Sub
        Public Sub Clear()
            For Each l In _list
                l.Item.Links.Remove(l)
            Next
            _list.Clear()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As BarItemLink
            Get
                Return _list(index)
            End Get
        End Property
        Public Function Contains(item As BarItem) As Boolean
            Return _list.Any(Function(l) l.Item Is item)
        End Function
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
        Private ReadOnly _manager As BarManager
        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub
        Public Overloads Sub Add(item As BarItem)
            If Contains(item) Then Return
            MyBase.Add(item)
            If item.Manager Is Nothing Then item.Manager = _manager
        End Sub
        Public Overloads Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>Fills tool-strip item collections from link collections.</summary>
    Friend Module BarsUi
        Friend Sub Fill(target As ToolStripItemCollection, links As BarItemLinkCollection, inMenu As Boolean)
            For Each old As ToolStripItem In target.Cast(Of ToolStripItem).ToArray()
                Dim l = TryCast(old.Tag, BarItemLink)
                If l IsNot Nothing Then l.Item.ForgetView(old)
            Next
            target.Clear()
            For Each l As BarItemLink In links
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.GetView(l, inMenu))
            Next
        End Sub

        ''' <summary>Sizes a ribbon group's tool strip to its shown items (Mono's tool strips do not grow for tall items).</summary>
        Friend Sub FitStrip(strip As ToolStrip)
            Dim w = 8, h = 25
            For Each it As ToolStripItem In strip.Items
                If Not it.Available Then Continue For
                Dim ps = If(it.AutoSize, it.GetPreferredSize(Size.Empty), it.Size)
                w += ps.Width + it.Margin.Horizontal
                h = Math.Max(h, ps.Height + it.Margin.Vertical + 2)
            Next
            ' The strip's own measure may need more (e.g. a split button's arrow); no item is left out.
            strip.Size = New Size(Math.Max(w, strip.GetPreferredSize(Size.Empty).Width) + 6, h)
        End Sub

        Friend Function CreateEditor(repo As Object) As Control
            Dim be As DevExpress.XtraEditors.BaseEdit = Nothing
            Dim r = TryCast(repo, DevExpress.XtraEditors.Repository.RepositoryItem)
            If r IsNot Nothing Then
                Try
                    be = r.CreateEditor()
                Catch
                    be = Nothing
                End Try
            End If
            If be IsNot Nothing Then Return be
            Return New TextBox()
        End Function

        Friend Sub SetEditorValue(editor As Control, value As Object)
            Dim be = TryCast(editor, DevExpress.XtraEditors.BaseEdit)
            If be IsNot Nothing Then
                be.EditValue = value
            Else
                editor.Text = If(value Is Nothing, "", value.ToString())
            End If
        End Sub

        Friend Function GetEditorValue(editor As Control) As Object
            Dim be = TryCast(editor, DevExpress.XtraEditors.BaseEdit)
            If be IsNot Nothing Then Return be.EditValue
            Return editor.Text
        End Function
    End Module

    ''' <summary>Keeps the items of a form's bars and menus; hands out item ids.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
            Items = New BarItems(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property StatusBar As Bar
        Public Property AllowCustomization As Boolean
        Public Property ToolTipController As Object
        Public Function GetNewItemId() As Integer
            MaxItemId += 1
            Return MaxItemId
        End Function
        ''' <summary>
        ''' BeginUpdate and EndUpdate do nothing here, so each change redraws its views at once;
        ''' DevExpress postpones the redraw until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Bar
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
        End Sub
        Public Property Text As String = ""
        Public Property DockStyle As Object
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(Function() ItemLinks)
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>Edge area of a form that holds a bar manager's bars.</summary>
    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class


    ''' <summary>A context menu of links, shown through a ContextMenuStrip.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Private _strip As ContextMenuStrip
        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Me)
        End Sub
        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub
        Public Event BeforePopup As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(Function() ItemLinks)
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property Name As String = ""
        ''' <summary>
        ''' ShowCaption and MinWidth are stored only: the context menu gets no caption header and no
        ''' minimum width, unlike a DevExpress popup menu.
        ''' </summary>
        Public Property ShowCaption As Boolean
        Public Property MenuDrawMode As Object
        Public Property MinWidth As Integer
        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
        Public Sub AddItems(ParamArray items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        Public ReadOnly Property Visible As Boolean
            Get
                Return _strip IsNot Nothing AndAlso _strip.Visible
            End Get
        End Property
        Friend Sub FillMenu(target As ToolStripItemCollection)
            BarsUi.Fill(target, ItemLinks, True)
        End Sub
        Public Sub ShowPopup(p As Point)
            Dim ce As New CancelEventArgs()
            RaiseEvent BeforePopup(Me, ce)
            If ce.Cancel Then Return
            If _strip Is Nothing Then
                _strip = New ContextMenuStrip()
                AddHandler _strip.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            End If
            FillMenu(_strip.Items)
            RaiseEvent Popup(Me, EventArgs.Empty)
            _strip.Show(p)
        End Sub
        Public Sub ShowPopup(manager As BarManager, p As Point)
            ShowPopup(p)
        End Sub
        Public Sub HidePopup()
            If _strip IsNot Nothing Then _strip.Close()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupControlContainer
        Inherits Panel
        Implements ISupportInitialize
        Public Sub New()
            Visible = False
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
        End Sub
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        ''' <summary>
        ''' ShowCloseButton is stored only; no close button is drawn on the drop-down, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property ShowCloseButton As Boolean
        Private _host As ToolStripDropDown
        Public Sub ShowPopup(p As Point)
            If _host Is Nothing Then
                ' The container keeps its own font in the drop-down, as a DevExpress popup does (a tool strip's font is the menu font).
                _host = New ToolStripDropDown() With {.Font = Font}
                Dim h As New ToolStripControlHost(Me)
                GC.SuppressFinalize(h)
                _host.Items.Add(h)
            End If
            Visible = True
            _host.Show(p)
        End Sub
        Public Sub HidePopup()
            If _host IsNot Nothing Then _host.Close()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FormAssistant
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ParentControl As Control
    End Class

End Namespace

Namespace DevExpress.XtraBars.Commands
    Public Class CommandBasedBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
