' Stand-in for DevExpress.XtraBars.Ribbon backstage view and galleries (not available here): a list of tab and button items beside the selected tab's content.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon

    Public Enum BackstageViewStyle
        [Default]
        Office2010
        Office2013
    End Enum

    Public Class BackstageViewItemEventArgs
        Inherits EventArgs
        Public Sub New(item As BackstageViewItemBase)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BackstageViewItemBase
    End Class
    Public Delegate Sub BackstageViewItemEventHandler(sender As Object, e As BackstageViewItemEventArgs)

    Public MustInherit Class BackstageViewItemBase
        Inherits Component
        Friend Owner As BackstageViewControl
        Friend View As Control
        Private _caption As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Glyph As Image
        ''' <summary>
        ''' Enabled, Visible and Glyph are read only once, when AddView builds the item's button.
        ''' Changing them later does not update that button in this stub, whereas DevExpress updates
        ''' the shown item.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceHover As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceSelected As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If View IsNot Nothing Then View.Text = _caption
            End Set
        End Property
    End Class

    Public Class BackstageViewItemSeparator
        Inherits BackstageViewItemBase
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase
        Public Event ItemClick As BackstageViewItemEventHandler
        Friend Sub RaiseClick()
            RaiseEvent ItemClick(Me, New BackstageViewItemEventArgs(Me))
        End Sub
    End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase
        Private _selected As Boolean
        Public Event SelectedChanged As BackstageViewItemEventHandler
        Public Property ContentControl As BackstageViewClientControl
        Public Property Selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                If _selected = value Then Return
                _selected = value
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
                RaiseEvent SelectedChanged(Me, New BackstageViewItemEventArgs(Me))
            End Set
        End Property
    End Class

    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    Public Class BackstageViewItemCollection
        Inherits List(Of BackstageViewItemBase)
        Private ReadOnly _owner As BackstageViewControl
        Friend Sub New(owner As BackstageViewControl)
            _owner = owner
        End Sub
        Public Overloads Sub Add(item As BackstageViewItemBase)
            MyBase.Add(item)
            item.Owner = _owner
            _owner.AddView(item)
        End Sub
        Public Overloads Sub AddRange(items As BackstageViewItemBase())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>The full-window menu behind the application button: item buttons on the left, the selected tab's content on the right.</summary>
    Public Class BackstageViewControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _list As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 140, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private _selected As BackstageViewTabItem
        Private _host As Form
        Private _oldParent As Control
        Public Sub New()
            Items = New BackstageViewItemCollection(Me)
            Controls.Add(_list)
        End Sub
        Public Event ItemClick As BackstageViewItemEventHandler
        Public Event ItemPressed As BackstageViewItemEventHandler
        Public Event Shown As EventHandler
        Public Event Hidden As EventHandler
        Public ReadOnly Property Items As BackstageViewItemCollection
        ''' <summary>
        ''' Style and ColorScheme are stored only and change nothing on screen here. In DevExpress
        ''' they set the backstage view's look.
        ''' </summary>
        Public Property Style As BackstageViewStyle
        Public Property Ribbon As RibbonControl
        Public Property OwnerControl As Control
        Public Property ColorScheme As RibbonControlColorScheme

        Friend Sub AddView(item As BackstageViewItemBase)
            If TypeOf item Is BackstageViewItemSeparator Then
                item.View = New Label With {.Height = 2, .Width = 130, .BorderStyle = BorderStyle.Fixed3D}
            Else
                Dim b As New Button With {.Text = item.Caption, .Width = 130, .Height = 32, .Image = item.Glyph, .TextImageRelation = TextImageRelation.ImageBeforeText, .FlatStyle = FlatStyle.Flat, .Enabled = item.Enabled, .Visible = item.Visible}
                AddHandler b.Click, Sub() PerformClick(item)
                item.View = b
            End If
            _list.Controls.Add(item.View)
        End Sub

        ''' <summary>What a click on an item does: a tab is selected, then ItemPressed and ItemClick are raised.</summary>
        Public Sub PerformClick(item As BackstageViewItemBase)
            Dim e As New BackstageViewItemEventArgs(item)
            Dim tab = TryCast(item, BackstageViewTabItem)
            If tab IsNot Nothing Then SelectedTab = tab
            RaiseEvent ItemPressed(Me, e)
            Dim b = TryCast(item, BackstageViewButtonItem)
            If b IsNot Nothing Then b.RaiseClick()
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Property SelectedTab As BackstageViewTabItem
            Get
                Return _selected
            End Get
            Set(value As BackstageViewTabItem)
                If _selected Is value Then Return
                Dim old = _selected
                _selected = value
                If old IsNot Nothing Then old.Selected = False
                For Each t In Items.OfType(Of BackstageViewTabItem)()
                    If t.ContentControl IsNot Nothing Then t.ContentControl.Visible = t Is value
                    If t.View IsNot Nothing Then t.View.BackColor = If(t Is value, SystemColors.Highlight, SystemColors.Control)
                Next
                If value IsNot Nothing Then
                    If value.ContentControl IsNot Nothing Then
                        If value.ContentControl.Parent IsNot Me Then Controls.Add(value.ContentControl)
                        value.ContentControl.Dock = DockStyle.Fill
                        value.ContentControl.BringToFront()
                    End If
                    value.Selected = True
                End If
            End Set
        End Property
        Public Property SelectedTabIndex As Integer
            Get
                Return Items.OfType(Of BackstageViewTabItem)().ToList().IndexOf(_selected)
            End Get
            Set(value As Integer)
                Dim tabs = Items.OfType(Of BackstageViewTabItem)().ToList()
                If value >= 0 AndAlso value < tabs.Count Then SelectedTab = tabs(value)
            End Set
        End Property

        ''' <summary>Shows this view modally over the given form, then puts it back where it was.</summary>
        Friend Sub ShowOver(owner As Form)
            If _host IsNot Nothing Then Return
            _oldParent = Parent
            ' DevExpress shows the backstage view inside the ribbon form, over its content. This
            ' stub instead moves the control into a separate modal form, so ShowPopup and the
            ' application button return only after that form is closed.
            _host = New Form With {.Text = If(owner IsNot Nothing, owner.Text, ""), .StartPosition = FormStartPosition.CenterParent, .ShowInTaskbar = False}
            _host.Size = If(owner IsNot Nothing, owner.Size, New Size(Width, Height))
            Dim oldDock = Dock
            Dock = DockStyle.Fill
            _host.Controls.Add(Me)
            Visible = True
            If _selected Is Nothing Then SelectedTabIndex = 0
            AddHandler _host.Shown, Sub() RaiseEvent Shown(Me, EventArgs.Empty)
            Try
                _host.ShowDialog(owner)
            Finally
                Dim h = _host
                _host = Nothing
                h.Controls.Remove(Me)
                Dock = oldDock
                If _oldParent IsNot Nothing Then _oldParent.Controls.Add(Me)
                h.Dispose()
                RaiseEvent Hidden(Me, EventArgs.Empty)
            End Try
        End Sub
        Public Sub Close()
            If _host IsNot Nothing Then _host.Close()
        End Sub
        Public Sub ShowPopup()
            If Ribbon IsNot Nothing Then ShowOver(Ribbon.FindForm()) Else ShowOver(Nothing)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    '--- galleries ---

    Public Class GalleryItem
        Public Sub New()
        End Sub
        Public Sub New(image As Image, caption As String, description As String)
            Me.Image = image
            Me.Caption = caption
            Me.Description = description
        End Sub
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public Property Value As Object
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property Hint As String
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property Items As New List(Of GalleryItem)
    End Class

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
        Public Sub New(gallery As Object, item As GalleryItem)
            Me.Gallery = gallery
            Me.Item = item
        End Sub
        Public ReadOnly Property Gallery As Object
        Public ReadOnly Property Item As GalleryItem
    End Class
    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)

    Public Class RibbonGallery
        Public ReadOnly Property Groups As New List(Of GalleryItemGroup)
        ''' <summary>
        ''' ColumnCount, RowCount and ImageSize are stored only. RibbonGalleryBarItem lists the
        ''' items one per menu line, not in the grid a DevExpress gallery lays out.
        ''' </summary>
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ImageSize As Size
        Public Property Images As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Event ItemClick As GalleryItemClickEventHandler
        Friend Sub RaiseItemClick(item As GalleryItem)
            For Each g In Groups
                For Each i In g.Items
                    i.Checked = i Is item
                Next
            Next
            RaiseEvent ItemClick(Me, New GalleryItemClickEventArgs(Me, item))
        End Sub
    End Class

    Public Class GalleryDropDown
        Inherits PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public ReadOnly Property Gallery As New RibbonGallery()
    End Class

    ''' <summary>A round menu: shown as a context menu of its links.</summary>
    Public Class RadialMenu
        Inherits PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' CloseOnOuterMouseClick, PaintStyle and the colours are stored only, because the menu is
        ''' shown as a plain context menu. DevExpress draws a radial menu with them.
        ''' </summary>
        Public Property CloseOnOuterMouseClick As Boolean
        Public Property Glyph As Image
        Public Property PaintStyle As Object
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

End Namespace

Namespace DevExpress.XtraBars

    ''' <summary>A ribbon item showing gallery items as a drop-down list.</summary>
    Public Class RibbonGalleryBarItem
        Inherits DevExpress.XtraBars.BarItem
        Public Event GalleryItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler
        Public ReadOnly Property Gallery As New DevExpress.XtraBars.Ribbon.RibbonGallery()
        Public Property GalleryDropDown As DevExpress.XtraBars.Ribbon.GalleryDropDown
        Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
            AddHandler d.DropDownOpening, Sub()
                                              d.DropDownItems.Clear()
                                              For Each g In Gallery.Groups
                                                  For Each gi In g.Items
                                                      Dim it = gi
                                                      Dim m As New ToolStripMenuItem(gi.Caption, gi.Image) With {.Checked = gi.Checked}
                                                      AddHandler m.Click, Sub()
                                                                              Gallery.RaiseItemClick(it)
                                                                              RaiseEvent GalleryItemClick(Me, New DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs(Gallery, it))
                                                                          End Sub
                                                      d.DropDownItems.Add(m)
                                                  Next
                                              Next
                                          End Sub
            d.DropDownItems.Add(New ToolStripMenuItem(""))
            Return d
        End Function
    End Class

End Namespace
