' Stand-in for DevExpress.XtraGrid banded, tile, layout, card and explorer views (not available here): banded,
' layout, card and explorer views show as the table view; a tile view shows one clickable tile per row.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Class TileViewColumn
        Inherits GridColumn
    End Class

    Public Class LayoutViewColumn
        Inherits GridColumn
        Public Property LayoutViewField As Views.Layout.LayoutViewField
        Public ReadOnly Property OptionsField As New Views.Layout.LayoutViewFieldOptions
    End Class

    Public Class CardColumn
        Inherits GridColumn
    End Class

    Public Class WinExplorerViewColumn
        Inherits GridColumn
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn
        Inherits GridColumn
        Public Property OwnerBand As GridBand
        Public Property RowIndex As Integer
        Public Property ColVIndex As Integer
        Public Property AutoFillDown As Boolean
        Public Property RowCount As Integer = 1
    End Class

    Public Class GridBandColumnCollection
        Inherits List(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Friend Sub New(band As GridBand)
            _band = band
        End Sub
        Public Overloads Sub Add(c As BandedGridColumn)
            c.OwnerBand = _band
            MyBase.Add(c)
        End Sub
        Public Overloads Sub AddRange(cs As IEnumerable(Of BandedGridColumn))
            For Each c In cs
                Add(c)
            Next
        End Sub
    End Class

    Public Class GridBand
        Inherits Component
        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
        End Sub
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer
        Public Property RowCount As Integer = 1
        Public Property Fixed As FixedStyle
        Public Property Tag As Object
        Public Property AutoFillDown As Boolean
        Public Property Image As Image
        Public Property ImageAlignment As StringAlignment
        Public ReadOnly Property Columns As GridBandColumnCollection
        Public ReadOnly Property Children As New GridBandCollection
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsBand As New GridBandOptions
        ''' <summary>
        ''' ImageOptions is a bare Object in this stub, with no members of its own, unlike
        ''' DevExpress, where a band's ImageOptions holds its image settings.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New Object
    End Class

    Public Class GridBandOptions
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowHotTrack As Boolean = True
        Public Property AllowPress As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class GridBandCollection
        Inherits List(Of GridBand)
        Default Public Overloads ReadOnly Property Item(name As String) As GridBand
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name OrElse b.Caption = name)
            End Get
        End Property
    End Class

    Public Class BandedGridView
        Inherits Grid.GridView
        Public ReadOnly Property Bands As New GridBandCollection
        Public Property BandPanelRowHeight As Integer = -1
        Public Property MinBandPanelRowCount As Integer = 1
        Friend Overrides Function CreateColumn() As GridColumn
            Return New BandedGridColumn
        End Function
        ' A banded column shows only in a visible band whose parent bands are visible too.
        Friend Overrides Function Shows(c As GridColumn) As Boolean
            Return InVisibleBand(Bands, TryCast(c, BandedGridColumn)?.OwnerBand)
        End Function
        Private Shared Function InVisibleBand(bands As GridBandCollection, band As GridBand) As Boolean
            Return bands.Any(Function(b) b.Visible AndAlso (b Is band OrElse InVisibleBand(b.Children, band)))
        End Function
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Tile
    Public Enum TileViewLayoutMode
        [Default] = 0
        List = 1
        Kanban = 2
        ItemSize = 3
    End Enum

    Public Enum TileViewEditingMode
        [Default] = 0
        Inplace = 1
        InplaceForm = 2
        EditForm = 3
    End Enum

    Public Class TileItemElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
        Public ReadOnly Property Selected As New AppearanceObject
    End Class

    Public Class TileViewItemElement
        Public Property Column As GridColumn
        Public Property Text As String = ""
        Public Property Image As Image
        ''' <summary>
        ''' ImageOptions is a bare Object in this stub, with no members of its own, unlike
        ''' DevExpress, where a tile element's ImageOptions holds its image settings.
        ''' </summary>
        Public Property ImageOptions As New Object
        Public Property TextAlignment As Object
        Public Property TextLocation As Point
        Public Property ImageAlignment As Object
        Public Property ImageSize As Size
        Public Property ImageScaleMode As Object
        Public Property ImageLocation As Point
        Public Property ImageToTextAlignment As Object
        Public Property ImageToTextIndent As Integer
        Public Property AnchorElementIndex As Integer = -1
        Public Property AnchorAlignment As AnchorAlignment
        Public Property AnchorIndent As Integer
        Public Property AnchorOffset As Point
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property MaxWidth As Integer
        Public Property StretchHorizontal As Boolean
        Public Property StretchVertical As Boolean
        Public Property TextVisible As Boolean = True
        Public Property Tag As Object
        Public Property Appearance As New TileItemElementAppearances

        Friend Function Copy() As TileViewItemElement
            Dim c = DirectCast(MemberwiseClone(), TileViewItemElement)
            c.Appearance = New TileItemElementAppearances
            c.Appearance.Normal.Assign(Appearance.Normal)
            Return c
        End Function
    End Class

    Public Class TileViewItem
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Elements As New List(Of TileViewItemElement)
        Public Property Checked As Boolean
        Public Property Enabled As Boolean = True
        Friend Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property Text As String
            Get
                Return If(Elements.Count = 0, "", Elements(0).Text)
            End Get
        End Property
    End Class

    Public Class TileViewItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As TileViewItem
        Public Sub New(item As TileViewItem)
            Me.Item = item
        End Sub
    End Class

    Public Class TileViewItemCustomizeEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As TileViewItem
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(item As TileViewItem)
            Me.Item = item : RowHandle = item.RowHandle
        End Sub
    End Class

    Public Delegate Sub TileViewItemClickEventHandler(sender As Object, e As TileViewItemClickEventArgs)
    Public Delegate Sub TileViewItemCustomizeEventHandler(sender As Object, e As TileViewItemCustomizeEventArgs)

    Public Class TileViewOptions
        Public Property ItemSize As New Size(180, 90)
        Public Property Orientation As Orientation = Orientation.Horizontal
        Public Property RowCount As Integer
        Public Property ColumnCount As Integer
        Public Property Padding As Padding
        Public Property ItemPadding As Padding
        Public Property IndentBetweenItems As Integer
        Public Property IndentBetweenGroups As Integer
        Public Property LayoutMode As TileViewLayoutMode
        Public Property ScrollMode As Object
        Public Property AllowItemHover As Boolean
        Public Property AllowPressAnimation As Boolean = True
        Public Property HighlightFocusedTileOnGridLoad As Boolean
        Public Property ItemBorderVisibility As Object
        Public Property HorizontalContentAlignment As HorzAlignment
        Public Property VerticalContentAlignment As VertAlignment
        Public Property ShowGroupText As Boolean = True
        Public Property GroupTextPadding As Padding
        Public Property StretchItems As Boolean
    End Class

    Public Class TileViewColumnSet
        Public Property GroupColumn As GridColumn
        Public Property CheckedColumn As GridColumn
        Public Property EnabledColumn As GridColumn
        Public Property BackgroundImageColumn As GridColumn
        Public Property ExtraLargeTileColumn As GridColumn
        Public Property LargeTileColumn As GridColumn
        Public Property MediumTileColumn As GridColumn
        Public Property SmallTileColumn As GridColumn
    End Class

    ' One tile per row; a click focuses the row and raises ItemClick and ItemPress.
    Public Class TileView
        Inherits ColumnView

        Private _panel As FlowLayoutPanel
        Private ReadOnly _tiles As New List(Of Control)
        Public Const MaxTiles As Integer = 1000

        Public ReadOnly Property TileTemplate As New List(Of TileViewItemElement)
        Public ReadOnly Property OptionsTiles As New TileViewOptions
        Public ReadOnly Property ColumnSet As New TileViewColumnSet
        Public ReadOnly Property ContextButtonOptions As New TileViewContextButtonOptions
        Public Property FocusBorderColor As Color = Color.Empty

        Public Event ItemClick As TileViewItemClickEventHandler
        Public Event ItemPress As TileViewItemClickEventHandler
        Public Event ItemDoubleClick As TileViewItemClickEventHandler
        Public Event ItemRightClick As TileViewItemClickEventHandler
        Public Event ItemCustomize As TileViewItemCustomizeEventHandler
        Public Event ContextButtonClick As DevExpress.Utils.ContextItemClickEventHandler

        Friend Overrides Function CreateColumn() As GridColumn
            Return New TileViewColumn
        End Function

        Protected Overrides Function CreateDisplay() As Control
            _panel = New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.Window}
            AddHandler _panel.Click, Sub(s, e) RaiseClick(e)
            AddHandler _panel.KeyDown, Sub(s, e) RaiseKeyDown(e)
            AddHandler _panel.MouseDown, Sub(s, e) RaiseMouseDown(e)
            Return _panel
        End Function

        ''' <summary>The tile of row h; a picture the tile already shows (shown) is kept rather than decoded again.</summary>
        Private Function BuildItem(h As Integer, Optional shown As TileViewItem = Nothing) As TileViewItem
            Dim item As New TileViewItem(h)
            For Each el In TileTemplate
                Dim c = el.Copy()
                If el.Column IsNot Nothing Then
                    Dim v = GetRowCellValue(h, el.Column)
                    If v IsNot Nothing AndAlso v.GetType().FullName = "System.Data.Linq.Binary" Then v = CallByName(v, "ToArray", CallType.Method)
                    If TypeOf v Is Image Then
                        c.Image = DirectCast(v, Image) : c.Text = ""
                    ElseIf TypeOf v Is Byte() Then
                        c.Text = ""
                        If shown IsNot Nothing Then
                            c.Image = shown.Elements(item.Elements.Count).Image
                        Else
                            Try
                                c.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                            Catch ex As ArgumentException
                            End Try
                        End If
                    Else
                        c.Text = GetRowCellDisplayText(h, el.Column)
                    End If
                End If
                item.Elements.Add(c)
            Next
            If item.Elements.Count = 0 Then
                For Each col In VisibleColumns
                    item.Elements.Add(New TileViewItemElement With {.Column = col, .Text = GetRowCellDisplayText(h, col)})
                Next
            End If
            RaiseEvent ItemCustomize(Me, New TileViewItemCustomizeEventArgs(item))
            Return item
        End Function

        Friend Overrides Sub RefreshDisplay()
            If _panel Is Nothing OrElse UpdateCount > 0 OrElse InitCount > 0 Then Return
            _panel.SuspendLayout()
            For Each t In _tiles
                t.Dispose()
            Next
            _tiles.Clear()
            _panel.Controls.Clear()
            Dim sz = OptionsTiles.ItemSize
            If OptionsTiles.LayoutMode = TileViewLayoutMode.List Then sz = New Size(Math.Max(sz.Width, _panel.ClientSize.Width - 25), sz.Height)
            ' Only the first MaxTiles rows get a tile in this stub, and any rows past that are not
            ' shown, unlike the DevExpress tile view, which scrolls through every row.
            For h = 0 To Math.Min(RowCount, MaxTiles) - 1
                Dim item = BuildItem(h)
                Dim tile As New TileBox(item, AddressOf BuildItem) With {.Size = sz, .Margin = New Padding(Math.Max(1, OptionsTiles.IndentBetweenItems))}
                AddHandler tile.Click, AddressOf Tile_Click
                AddHandler tile.DoubleClick, Sub(s, e) RaiseEvent ItemDoubleClick(Me, New TileViewItemClickEventArgs(DirectCast(s, TileBox).Item))
                _tiles.Add(tile)
            Next
            _panel.Controls.AddRange(_tiles.ToArray())
            _panel.ResumeLayout()
            SyncDisplayFocus()
        End Sub

        Friend Overrides Sub SyncDisplayFocus()
            For Each t As TileBox In _tiles
                t.Focused2 = t.Item.RowHandle = FocusedRowHandle
            Next
        End Sub

        Private Sub Tile_Click(sender As Object, e As EventArgs)
            Dim tile = DirectCast(sender, TileBox)
            FocusedRowHandle = tile.Item.RowHandle
            Dim me2 = TryCast(e, MouseEventArgs)
            If me2 IsNot Nothing AndAlso me2.Button = MouseButtons.Right Then
                RaiseEvent ItemRightClick(Me, New TileViewItemClickEventArgs(tile.Item))
                Return
            End If
            RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(tile.Item))
            RaiseEvent ItemPress(Me, New TileViewItemClickEventArgs(tile.Item))
            RaiseClick(e)
        End Sub

        Private Class TileBox
            Inherits Control
            Public Item As TileViewItem
            Private ReadOnly _build As Func(Of Integer, TileViewItem, TileViewItem)
            Private _focused As Boolean

            Public Sub New(item As TileViewItem, build As Func(Of Integer, TileViewItem, TileViewItem))
                Me.Item = item
                _build = build
                SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
                BackColor = Color.FromArgb(240, 240, 240)
                Cursor = Cursors.Hand
            End Sub

            Public Property Focused2 As Boolean
                Get
                    Return _focused
                End Get
                Set(value As Boolean)
                    If value = _focused Then Return
                    _focused = value
                    Invalidate()
                End Set
            End Property

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                ' Texts are read when the tile is drawn, so a lookup filled after the rows shows its names.
                Item = _build(Item.RowHandle, Item)
                Dim y = 4
                For Each el In Item.Elements
                    If el.Image IsNot Nothing Then
                        ' Each image is drawn in the tile's top right corner, scaled to at most 32
                        ' pixels a side unless ImageSize is set. ImageAlignment and ImageLocation
                        ' are not used here, unlike DevExpress, which places the image by those
                        ' settings.
                        Dim isz = If(el.ImageSize.IsEmpty, New Size(Math.Min(32, el.Image.Width), Math.Min(32, el.Image.Height)), el.ImageSize)
                        e.Graphics.DrawImage(el.Image, New Rectangle(Width - isz.Width - 4, 4, isz.Width, isz.Height))
                    End If
                    If Not el.TextVisible OrElse String.IsNullOrEmpty(el.Text) Then Continue For
                    Dim ap = el.Appearance.Normal
                    Dim f = If(ap.Options.UseFont, ap.Font, Font)
                    Dim h = CInt(Math.Ceiling(f.GetHeight(e.Graphics)))
                    ' Texts are stacked from the top left, one line each, and TextAlignment and
                    ' TextLocation are not used here, unlike DevExpress, which positions each
                    ' element by those settings.
                    TextRenderer.DrawText(e.Graphics, el.Text, f, New Rectangle(4, y, Width - 8, h), If(ap.ForeColor.IsEmpty, ForeColor, ap.ForeColor), TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                    y += h
                    If y > Height Then Exit For
                Next
                Using p As New Pen(If(_focused, SystemColors.Highlight, Color.Silver), If(_focused, 2, 1))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End Sub
        End Class
    End Class

    Public Class TileViewContextButtonOptions
        Public Property Indent As Integer
        Public Property TopPanelColor As Color
        Public Property BottomPanelColor As Color
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Layout
    Public Enum LayoutViewMode
        SingleRecord = 0
        Row = 1
        Column = 2
        MultiRow = 3
        MultiColumn = 4
        Carousel = 5
    End Enum

    Public Enum FocusRectStyle
        [Default] = 0
        None = 1
        CellFocus = 2
        RowFocus = 3
    End Enum

    Public Class LayoutViewFieldOptions
        Public Property SortFilterButtonShowMode As Integer
        Public Property SortFilterButtonLocation As Integer
    End Class

    Public Class LayoutViewField
        Inherits DevExpress.XtraLayout.LayoutControlItem
        Implements ISupportInitialize
        Public Property EditorPreferredWidth As Integer
        Public Property FieldName As String = ""
        Public Property Column As GridColumn
        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub
        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutViewCard
        Inherits DevExpress.XtraLayout.LayoutControlGroup
        Implements ISupportInitialize
        Public Property HeaderButtonsLocation As GroupElementLocation
        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub
        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutViewOptionsCarouselMode
        Public Property BottomCardAlphaLevel As Single
        Public Property BottomCardScale As Single
        Public Property CardCount As Integer
        Public Property PitchAngle As Single
        Public Property RollAngle As Single
        Public Property StretchCardToViewHeight As Boolean
        Public Property StretchCardToViewWidth As Boolean
    End Class

    Public Class LayoutViewOptionsView
        Inherits Grid.GridOptionsView
        Public Property AllowHotTrackFields As Boolean = True
        Public Property FocusRectStyle As FocusRectStyle
        Public Shadows Property ViewMode As LayoutViewMode
    End Class

    Public Class LayoutView
        Inherits ColumnView
        Public Property TemplateCard As LayoutViewCard
        Public Property CardMinSize As Size
        Public Property CardHorzInterval As Integer
        Public Property CardVertInterval As Integer
        Public Property CardCaptionFormat As String = ""
        Public ReadOnly Property HiddenItems As New List(Of DevExpress.XtraLayout.BaseLayoutItem)
        Public ReadOnly Property OptionsCarouselMode As New LayoutViewOptionsCarouselMode
        Public Shadows ReadOnly Property OptionsView As New LayoutViewOptionsView
        Friend Overrides Function CreateColumn() As GridColumn
            Return New LayoutViewColumn
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card
    Public Class CardView
        Inherits ColumnView
        Public Property CardCaptionFormat As String = ""
        Public Property CardWidth As Integer = 200
        Public Property MaximumCardColumns As Integer = -1
        Public Property MaximumCardRows As Integer = -1
        Public Property CardInterval As Integer
        Friend Overrides Function CreateColumn() As GridColumn
            Return New CardColumn
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.WinExplorer
    Public Class WinExplorerViewColumnSet
        Public Property TextColumn As GridColumn
        Public Property DescriptionColumn As GridColumn
        Public Property GroupColumn As GridColumn
        Public Property CheckBoxColumn As GridColumn
        Public Property SmallImageColumn As GridColumn
        Public Property MediumImageColumn As GridColumn
        Public Property LargeImageColumn As GridColumn
        Public Property ExtraLargeImageColumn As GridColumn
    End Class

    Public Class WinExplorerView
        Inherits ColumnView
        Public ReadOnly Property ColumnSet As New WinExplorerViewColumnSet
        ''' <summary>
        ''' OptionsViewStyles is a bare Object in this stub, with no members of its own, unlike
        ''' DevExpress, where it holds the settings for each view style.
        ''' </summary>
        Public ReadOnly Property OptionsViewStyles As New Object
        Friend Overrides Function CreateColumn() As GridColumn
            Return New WinExplorerViewColumn
        End Function
    End Class
End Namespace
