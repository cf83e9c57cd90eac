' Stand-in for DevExpress.XtraEditors (not available here): forms, labels, buttons, panels, lists and message boxes on Windows Forms.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum
    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum
    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum
    Public Enum DropDownArrowStyle
        [Default]
        SplitButton
        Show
        Hide
    End Enum
    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum
    Public Enum LineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    ' Appearance of a control; designers call BeginInit/EndInit on it.
    Public Class ControlAppearance
        Inherits AppearanceObject
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ImageOptions
        Friend Owner As Control
        Private _image As Image
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Dim b = TryCast(Owner, ButtonBase)
                If b IsNot Nothing Then b.Image = value
            End Set
        End Property
        Public Property ImageIndex As Integer = -1
        Public Property ImageList As Object
        Public Property ImageUri As Object
        Public Property SvgImage As Object
        Public Property SvgImageSize As Size
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property ImageToTextIndent As Integer
        Public Property Alignment As ContentAlignment
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property SvgImageColorizationMode As Object
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property IconOptions As New FormIconOptions
        Public Property FormBorderEffect As FormBorderEffect
        Public Property AllowFormSkin As Boolean = True
        Public Property ShowMdiChildCaptionInParentTitle As Boolean
        Public Property HtmlText As String
        Public Property InactiveGlowColor As Color
        Public Property ActiveGlowColor As Color
        Public Property CloseBox As Boolean = True
        Protected Overrides Sub OnLoad(e As EventArgs)
            FollowAddedRecords(Me)
            MyBase.OnLoad(e)
        End Sub
        ' .NET raises Shown once, the first time the form is shown; Mono's raises it each time the
        ' form turns visible again.
        Private _shownOnce As Boolean
        Protected Overrides Sub OnShown(e As EventArgs)
            If _shownOnce Then Return
            _shownOnce = True
            MyBase.OnShown(e)
        End Sub
        ' Mono's Invoke from a pool thread may run the delegate right there; the code's
        ' Task.Run(Sub() Invoke(...)) must reach the thread that made the window, as on .NET.
        Private _uiThread As Threading.Thread
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            _uiThread = Threading.Thread.CurrentThread
            MyBase.OnHandleCreated(e)
        End Sub
        Public Shadows Function Invoke(method As [Delegate]) As Object
            Return Invoke(method, Nothing)
        End Function
        Public Shadows Function Invoke(method As [Delegate], ParamArray args As Object()) As Object
            If IsHandleCreated AndAlso _uiThread IsNot Nothing AndAlso Threading.Thread.CurrentThread IsNot _uiThread Then Return EndInvoke(BeginInvoke(method, args))
            Return MyBase.Invoke(method, args)
        End Function
    End Class

    Friend Module BindingSourceFollow
        Private ReadOnly Hooked As New System.Runtime.CompilerServices.ConditionalWeakTable(Of BindingSource, Object)

        ' Windows Forms moves a BindingSource to the record AddNew adds (the forms then fill it through
        ' Current); Mono's leaves Position where it was. The form's binding sources follow it here.
        Friend Sub FollowAddedRecords(owner As Control)
            For Each f In owner.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                If Not GetType(BindingSource).IsAssignableFrom(f.FieldType) Then Continue For
                Dim bs = TryCast(f.GetValue(owner), BindingSource)
                Dim o As Object = Nothing
                If bs Is Nothing OrElse Hooked.TryGetValue(bs, o) Then Continue For
                Hooked.Add(bs, Nothing)
                AddHandler bs.ListChanged, AddressOf OnListChanged
            Next
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Dim bs = DirectCast(sender, BindingSource)
            If e.ListChangedType <> ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= bs.Count OrElse bs.Position = e.NewIndex Then Return
            Dim drv = TryCast(bs(e.NewIndex), DataRowView)
            If drv IsNot Nothing AndAlso drv.IsNew Then bs.Position = e.NewIndex
        End Sub
    End Module

    Public Class FormIconOptions
        Public Property Icon As Icon
        Public Property Image As Image
        Public Property SvgImage As Object
        Public Property ShowIcon As Boolean = True
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New ControlAppearance
        ' With UseBackColor set, Appearance gives the control's back colour (and so its children's), as in DevExpress.
        Public Overrides Property BackColor As Color
            Get
                Return If(Appearance IsNot Nothing AndAlso Appearance.Options.UseBackColor, Appearance.BackColor, MyBase.BackColor)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property
        Protected Overrides Sub OnLoad(e As EventArgs)
            FollowAddedRecords(Me)
            MyBase.OnLoad(e)
        End Sub
        ' Mono's Invoke from a pool thread may run the delegate right there; the code's
        ' Task.Run(Sub() Invoke(...)) must reach the thread that made the window, as on .NET.
        Private _uiThread As Threading.Thread
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            _uiThread = Threading.Thread.CurrentThread
            MyBase.OnHandleCreated(e)
        End Sub
        Public Shadows Function Invoke(method As [Delegate]) As Object
            Return Invoke(method, Nothing)
        End Function
        Public Shadows Function Invoke(method As [Delegate], ParamArray args As Object()) As Object
            If IsHandleCreated AndAlso _uiThread IsNot Nothing AndAlso Threading.Thread.CurrentThread IsNot _uiThread Then Return EndInvoke(BeginInvoke(method, args))
            Return MyBase.Invoke(method, args)
        End Function
    End Class

    Public Class LabelControl
        Inherits Label
        Public Sub New()
            AutoSize = True
            ImageOptions.Owner = Me
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property AppearanceHovered As New ControlAppearance
        Public ReadOnly Property AppearanceDisabled As New ControlAppearance
        Public ReadOnly Property AppearancePressed As New ControlAppearance
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property ImageAlignToText As ImageAlignToText
        Public Property AllowHtmlString As Boolean
        ' With AllowHtmlString the text's tags are markup: <br> breaks the line, the others are dropped.
        Private Function ShownText() As String
            If Not AllowHtmlString OrElse Not Text.Contains("<") Then Return Text
            Dim t = System.Text.RegularExpressions.Regex.Replace(Text, "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return System.Text.RegularExpressions.Regex.Replace(t, "<[^>]*>", "")
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If ShownText() = Text Then
                MyBase.OnPaint(e)
                Return
            End If
            TextRenderer.DrawText(e.Graphics, ShownText(), Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            If ShownText() = Text Then Return MyBase.GetPreferredSize(proposedSize)
            Return TextRenderer.MeasureText(ShownText(), Font) + New Size(Padding.Horizontal + 2, Padding.Vertical + 2)
        End Function
        ' With UseFont set, Appearance gives the label's font, as in DevExpress; the designer sets it
        ' before the label's place, size and text, so the label is sized in that font.
        Public Overrides Property Font As Font
            Get
                Return If(Appearance IsNot Nothing AndAlso Appearance.Options.UseFont, Appearance.Font, MyBase.Font)
            End Get
            Set(value As Font)
                MyBase.Font = value
            End Set
        End Property
        ' Its colour and text alignment, which do not change its size, are taken when its window is made.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            If Appearance.Options.UseForeColor Then ForeColor = Appearance.ForeColor
            If Appearance.Options.UseTextOptions Then
                Select Case Appearance.TextOptions.HAlignment
                    Case HorzAlignment.Center : TextAlign = ContentAlignment.TopCenter
                    Case HorzAlignment.Far : TextAlign = ContentAlignment.TopRight
                End Select
            End If
            MyBase.OnHandleCreated(e)
        End Sub
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property StyleController As Object
        Public Property ShowLineShadow As Boolean
        Public Property LineVisible As Boolean
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineLocation As Object
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property ToolTip As String
        Public Property SuperTip As SuperToolTip
        Public Property IndentBetweenImageAndText As Integer
        Private _autoSizeMode As LabelAutoSizeMode
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
                If value = LabelAutoSizeMode.Vertical Then AutoSize = False
            End Set
        End Property
        Public Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
            End Set
        End Property
    End Class

    Public Enum LabelLineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Class HyperlinkLabelControl
        Inherits LinkLabel
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property AppearanceHovered As New ControlAppearance
        Public ReadOnly Property AppearanceDisabled As New ControlAppearance
        Public ReadOnly Property AppearancePressed As New ControlAppearance
        Public Property AllowHtmlString As Boolean
        Public Property AutoSizeMode As LabelAutoSizeMode
        Public Event HyperlinkClick As EventHandler
        Protected Overrides Sub OnLinkClicked(e As LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            RaiseEvent HyperlinkClick(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Enum ButtonStyles
        [Default]
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        NoBorder
    End Enum
    Public Enum PaintStyles
        [Default]
        Light
    End Enum

    Public Class BaseButton
        Inherits Button
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub New()
            ImageOptions.Owner = Me
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property AppearanceHovered As New ControlAppearance
        Public ReadOnly Property AppearancePressed As New ControlAppearance
        Public ReadOnly Property AppearanceDisabled As New ControlAppearance
        ' With UseBackColor or UseForeColor set, Appearance gives the button's colours, as in DevExpress.
        Public Overrides Property BackColor As Color
            Get
                Return If(Appearance IsNot Nothing AndAlso Appearance.Options.UseBackColor, Appearance.BackColor, MyBase.BackColor)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property
        Public Overrides Property ForeColor As Color
            Get
                Return If(Appearance IsNot Nothing AndAlso Appearance.Options.UseForeColor, Appearance.ForeColor, MyBase.ForeColor)
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
            End Set
        End Property
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public Property ButtonStyle As BorderStyles
        Public Property PaintStyle As PaintStyles
        Public Property AllowFocus As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property AutoWidthInLayoutControl As Boolean
        Public Property StyleController As Object
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property ImageToTextIndent As Integer
        Public Property ImageLocation As ImageLocation
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property SuperTip As SuperToolTip
        Public Property ShowFocusRectangle As DefaultBoolean
        Public Property AllowTextAntialiasing As Boolean
        Public Property MenuManager As Object
        Public Shadows Property Image As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property
        Public Property ImageIndex As Integer = -1
        Public Property ImageList As Object
        Public Property ImageAlignment As ContentAlignment
        Public Property SvgImage As Object
    End Class

    Public Class SimpleButton
        Inherits BaseButton
    End Class

    ' A button that opens DropDownControl (a popup menu or a context menu) from its arrow.
    Public Class DropDownButton
        Inherits BaseButton
        Public Property DropDownControl As Object
        Public Property DropDownArrowStyle As DropDownArrowStyle
        Public Property ActAsDropDown As Boolean
        Public ReadOnly Property AppearanceDropDown As New ControlAppearance
        Public ReadOnly Property AppearanceDropDownHovered As New ControlAppearance
        Public ReadOnly Property AppearanceDropDownPressed As New ControlAppearance
        Public ReadOnly Property AppearanceDropDownDisabled As New ControlAppearance
        Public Event ArrowButtonClick As EventHandler
        ' The arrow part (the last 18 pixels) shows a small triangle.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If DropDownArrowStyle = DropDownArrowStyle.Hide OrElse ActAsDropDown OrElse DropDownControl Is Nothing Then Return
            Dim x = Width - 13, y = Height \ 2 - 2
            e.Graphics.FillPolygon(New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText)), {New Point(x, y), New Point(x + 7, y), New Point(x + 3, y + 4)})
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            ' A click on the arrow (or, with the arrow hidden, anywhere) opens the drop-down only; the button part raises Click.
            Dim arrow = DropDownControl IsNot Nothing AndAlso (DropDownArrowStyle = DropDownArrowStyle.Hide OrElse PointToClient(Cursor.Position).X > Width - 18)
            If ActAsDropDown OrElse arrow Then
                RaiseEvent ArrowButtonClick(Me, EventArgs.Empty)
                ShowDropDown()
                Return
            End If
            MyBase.OnClick(e)
        End Sub
        Public Sub ShowDropDown()
            Dim dd = DropDownControl
            If dd Is Nothing Then Return
            Dim pt = PointToScreen(New Point(0, Height))
            If TypeOf dd Is ContextMenuStrip Then
                CType(dd, ContextMenuStrip).Show(pt)
            Else
                Try
                    dd.ShowPopup(pt)
                Catch ex As MissingMemberException
                End Try
            End If
        End Sub
        Public Sub HideDropDown()
            Dim dd = DropDownControl
            If TypeOf dd Is ContextMenuStrip Then
                CType(dd, ContextMenuStrip).Close()
            ElseIf dd IsNot Nothing Then
                Try
                    dd.HidePopup()
                Catch ex As MissingMemberException
                End Try
            End If
        End Sub
    End Class

    Public Class CheckButton
        Inherits BaseButton
        Private _checked As Boolean
        Public Property GroupIndex As Integer = -1
        Public Property AllowAllUnchecked As Boolean = True
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                If value AndAlso GroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each b In Parent.Controls.OfType(Of CheckButton)()
                        If b IsNot Me AndAlso b.GroupIndex = GroupIndex Then b.Checked = False
                    Next
                End If
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Event CheckedChanged As EventHandler
        Protected Overrides Sub OnClick(e As EventArgs)
            If Not (Checked AndAlso GroupIndex >= 0 AndAlso Not AllowAllUnchecked) Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        ' The panel with its children (labels' text, pictures, bar codes), each at its place; Mono's own
        ' DrawToBitmap paints no children.
        Public Shadows Sub DrawToBitmap(bitmap As Bitmap, target As Rectangle)
            Using g = Graphics.FromImage(bitmap)
                g.SetClip(target)
                g.FillRectangle(New SolidBrush(BackColor), target)
                For i = Controls.Count - 1 To 0 Step -1
                    Dim c = Controls(i)
                    If Not c.Visible Then Continue For
                    Dim r As New Rectangle(target.X + c.Left, target.Y + c.Top, c.Width, c.Height)
                    If TypeOf c Is BarCodeControl AndAlso TypeOf DirectCast(c, BarCodeControl).Symbology Is DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase Then
                        DirectCast(c, BarCodeControl).PaintTo(g, r)
                    ElseIf TypeOf c Is PictureBox AndAlso DirectCast(c, PictureBox).Image IsNot Nothing Then
                        g.DrawImage(DirectCast(c, PictureBox).Image, r)
                    Else
                        TextRenderer.DrawText(g, c.Text, c.Font, r, c.ForeColor, TextFormatFlags.WordBreak)
                    End If
                Next
            End Using
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Shadows Property BorderStyle As BorderStyles
        Public Property ContentImage As Image
        Public Property ContentImageAlignment As ContentAlignment
        Public Property AllowTouchScroll As Boolean
        Public Property ShowCaption As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits PanelControl
        Public Sub New()
            Padding = New Padding(2, 22, 2, 2)
        End Sub
        Public ReadOnly Property AppearanceCaption As New ControlAppearance
        Public Property CaptionLocation As Object
        Public Property CaptionImage As Image
        Public Property ShowCaption As Boolean = True
        Public Property GroupStyle As Object
        Public ReadOnly Property CustomHeaderButtons As New ArrayList
        Public Event CustomButtonClick As EventHandler
        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowCaption Then
                e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
                e.Graphics.DrawLine(SystemPens.ControlDark, 0, 20, Width, 20)
                TextRenderer.DrawText(e.Graphics, Text, Font, New Point(4, 3), ForeColor)
            End If
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel
        Public Property ShowCaption As Boolean
        Public ReadOnly Property Appearance As New ControlAppearance
        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
    End Class

    ' Two panels with a movable splitter (SplitContainer); Horizontal puts them side by side.
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize
        Public Sub BeginInitSplit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInitSplit() Implements ISupportInitialize.EndInit
        End Sub
        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Private _visibility As SplitPanelVisibility
        Public Sub New()
            Orientation = Orientation.Vertical
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property ShowCaption As Boolean
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return If(_fixed = SplitFixedPanel.Panel2, If(Horizontal, Width, Height) - SplitterDistance - SplitterWidth, SplitterDistance)
            End Get
            Set(value As Integer)
                Try
                    If _fixed = SplitFixedPanel.Panel2 Then
                        SplitterDistance = Math.Max(0, If(Horizontal, Width, Height) - value - SplitterWidth)
                    Else
                        SplitterDistance = Math.Max(0, value)
                    End If
                Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException
                End Try
            End Set
        End Property
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                MyBase.FixedPanel = CType(CInt(value), System.Windows.Forms.FixedPanel)
            End Set
        End Property
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _visibility
            End Get
            Set(value As SplitPanelVisibility)
                _visibility = value
                Panel1Collapsed = value = SplitPanelVisibility.Panel2
                Panel2Collapsed = value = SplitPanelVisibility.Panel1
            End Set
        End Property
        Public Property Collapsed As Boolean
            Get
                Return If(_fixed = SplitFixedPanel.Panel2, Panel2Collapsed, Panel1Collapsed)
            End Get
            Set(value As Boolean)
                If _fixed = SplitFixedPanel.Panel2 Then Panel2Collapsed = value Else Panel1Collapsed = value
            End Set
        End Property
        Public Property CollapsePanel As SplitCollapsePanel
        Public Property AlwaysScrollActiveControlIntoView As Boolean
        ''' <summary>
        ''' SwapPanels has an empty body in this stub, so the panels stay where they are, unlike
        ''' DevExpress, where it swaps the two panels.
        ''' </summary>
        Public Sub SwapPanels()
        End Sub
    End Class

    Public Enum SplitCollapsePanel
        None
        Panel1
        Panel2
    End Enum

    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property LineColor As Color = Color.Silver
        Public Property LineThickness As Integer = 1
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property LineOrientation As Orientation = Orientation.Horizontal
        Public Property LineAlignment As Alignment
        Public Property AutoSizeMode As Boolean
        Public Property BackColor2 As Color
        ' Only the line is the separator's own: what lies under the rest of its box (a label) shows.
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Dim r = DisplayRectangle, t = Math.Max(1, LineThickness)
            Region = New Region(If(LineOrientation = Orientation.Vertical, New Rectangle(r.Left + r.Width \ 2 - t \ 2, r.Top, t, r.Height), New Rectangle(r.Left, r.Top + r.Height \ 2 - t \ 2, r.Width, t)))
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = DisplayRectangle
            Using p As New Pen(If(LineColor.IsEmpty, Color.Silver, LineColor), Math.Max(1, LineThickness))
                If LineOrientation = Orientation.Vertical Then
                    e.Graphics.DrawLine(p, r.Left + r.Width \ 2, r.Top, r.Left + r.Width \ 2, r.Bottom)
                Else
                    e.Graphics.DrawLine(p, r.Left, r.Top + r.Height \ 2, r.Right, r.Top + r.Height \ 2)
                End If
            End Using
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraScrollableControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub New()
            AutoScroll = True
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property AllowTouchScroll As Boolean
        Public Property FireScrollEventOnMouseWheel As Boolean
    End Class

    Public Class BaseListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property BorderStyle As BorderStyles
        Public Property HotTrackItems As Boolean
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property StyleController As Object
        Public ReadOnly Property ContextButtons As New List(Of ContextItem)
        Public Event ContextButtonClick As ContextItemClickEventHandler
        ' The context buttons are offered on the item's right-click menu.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right OrElse ContextButtons.Count = 0 Then Return
            Dim i = IndexFromPoint(e.Location)
            If i < 0 Then Return
            SelectedIndex = i
            Dim menu As New ContextMenuStrip()
            For Each b In ContextButtons
                Dim item = b
                menu.Items.Add(If(String.IsNullOrEmpty(b.Caption), b.Name, b.Caption), b.Glyph, Sub() RaiseEvent ContextButtonClick(Me, New ContextItemClickEventArgs(item, Items(i), GetItemRectangle(i))))
            Next
            menu.Show(Me, e.Location)
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits BaseListBoxControl
    End Class

    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub New()
            CheckOnClick = True
            AddHandler Items.CollectionChanged, Sub() Refill()
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Shadows ReadOnly Property Items As New CheckedListBoxItemCollection
        Public Property CheckStyle As CheckStyles
        Public Property CheckMode As Object
        Private _filling As Boolean
        Private Sub Refill()
            _filling = True
            MyBase.Items.Clear()
            For Each it As CheckedListBoxItem In Items
                MyBase.Items.Add(it, it.CheckState)
            Next
            _filling = False
        End Sub
        Protected Overrides Sub OnItemCheck(ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            If Not _filling AndAlso ice.Index < Items.Count Then Items(ice.Index).CheckState = ice.NewValue
        End Sub
        Public Sub SetItemChecked(index As Integer, value As Boolean, Optional dummy As Boolean = False)
            Items(index).CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            MyBase.SetItemChecked(index, value)
        End Sub
        Public Sub CheckAll()
            For i = 0 To Items.Count - 1
                SetItemChecked(i, True)
            Next
        End Sub
        Public Sub UnCheckAll()
            For i = 0 To Items.Count - 1
                SetItemChecked(i, False)
            Next
        End Sub
    End Class

    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New ControlAppearance
        Public ReadOnly Property AppearanceFocused As New ControlAppearance
        Public ReadOnly Property AppearanceDisabled As New ControlAppearance
        Public ReadOnly Property AppearanceReadOnly As New ControlAppearance
        Public ReadOnly Property AppearanceDropDown As New ControlAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property BorderStyle As BorderStyles
        Public Property ButtonsStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A search box; its Client (a grid) is filtered by whatever the owner does with the text.
    Public Class SearchControl
        Inherits ButtonEdit
        Protected Overrides Function CreateProperties() As Repository.RepositoryItem
            Return New Repository.RepositoryItemSearchControl()
        End Function
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemSearchControl
            Get
                Return CType(MyBase.Properties, Repository.RepositoryItemSearchControl)
            End Get
        End Property
        Public Property Client As Object
        Public Event SelectedIndexChanged As EventHandler
    End Class

    ' Shows its Text as the code of a bar code; the drawing is a plain label of the value.
    Public Class BarCodeControl
        Inherits Label
        Public Property Symbology As Object
        Public Property BorderStyle As BorderStyles
        Public Property ShowText As Boolean = True
        Public Property AutoModule As Boolean
        Public Property [Module] As Double
        Public Property HorizontalAlignment As Object
        Public Property HorizontalTextAlignment As Object
        Public Property VerticalAlignment As Object
        Public Property VerticalTextAlignment As Object
        Public Property BinaryData As Byte()
        Public Property Appearance As New ControlAppearance

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If TypeOf Symbology Is DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase Then PaintTo(e.Graphics, ClientRectangle) Else MyBase.OnPaint(e)
        End Sub

        ' The bars of Text (with a quiet zone of ten modules each side) and, with ShowText, the text under them.
        Friend Sub PaintTo(g As Graphics, r As Rectangle)
            g.FillRectangle(New SolidBrush(BackColor), r)
            Dim bars = DirectCast(Symbology, DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase).Encode(Text)
            Dim th = If(ShowText, Font.Height, 0)
            Dim unit = r.Width / (bars.Sum() + 20.0)
            Dim x = r.X + 10 * unit
            For i = 0 To bars.Length - 1
                If i Mod 2 = 0 Then g.FillRectangle(Brushes.Black, CSng(x), r.Y, CSng(bars(i) * unit), r.Height - th)
                x += bars(i) * unit
            Next
            If ShowText Then TextRenderer.DrawText(g, Text, Font, New Rectangle(r.X, r.Bottom - th, r.Width, th), ForeColor, TextFormatFlags.HorizontalCenter)
        End Sub
    End Class

    Public Class XtraMessageBox
        Public Shared Property AllowHtmlText As Boolean
        Public Shared Property AllowCustomLookAndFeel As Boolean
        Public Shared Property SmartTextWrap As Boolean
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' The look-and-feel argument is ignored in this stub, so the box shows in the system's
            ' own style, unlike DevExpress, which paints it with that look and feel.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(args As XtraMessageBoxArgs) As DialogResult
            Dim buttons = MessageBoxButtons.OK
            If args.Buttons IsNot Nothing Then
                Dim b = args.Buttons
                If b.Contains(DialogResult.Yes) AndAlso b.Contains(DialogResult.Cancel) Then
                    buttons = MessageBoxButtons.YesNoCancel
                ElseIf b.Contains(DialogResult.Yes) Then
                    buttons = MessageBoxButtons.YesNo
                ElseIf b.Contains(DialogResult.Retry) Then
                    buttons = MessageBoxButtons.RetryCancel
                ElseIf b.Contains(DialogResult.Cancel) Then
                    buttons = MessageBoxButtons.OKCancel
                End If
            End If
            ' Only Owner, Text, Caption and the button set reach the box in this stub. Icon,
            ' DefaultButtonIndex, AutoCloseOptions and AllowHtmlText are ignored, unlike
            ' DevExpress, which honours them. A button set matched by none of the tests above
            ' falls back to a single OK.
            Return MessageBox.Show(args.Owner, args.Text, args.Caption, buttons)
        End Function
    End Class

    Public Class XtraMessageBoxArgs
        Public Sub New()
        End Sub
        Public Sub New(owner As IWin32Window, text As String, caption As String, buttons As DialogResult())
            Me.Owner = owner : Me.Text = text : Me.Caption = caption : Me.Buttons = buttons
        End Sub
        Public Property Owner As IWin32Window
        Public Property Text As String = ""
        Public Property Caption As String = ""
        Public Property Buttons As DialogResult()
        Public Property Icon As Icon
        Public Property AutoCloseOptions As New AutoCloseOptions
        Public Property DefaultButtonIndex As Integer
        Public Property AllowHtmlText As DefaultBoolean
    End Class

    Public Class AutoCloseOptions
        Public Property Delay As Integer
        Public Property ShowTimerOnDefaultButton As Boolean
    End Class

    ' Asks for one line of text; returns it, or Nothing when cancelled.
    Public Class XtraInputBox
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Using f As New Form() With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(360, 110), .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim lbl As New Label() With {.Text = prompt, .Location = New Point(10, 10), .Size = New Size(340, 20)}
                Dim tb As New TextBox() With {.Text = defaultResponse, .Location = New Point(10, 35), .Size = New Size(340, 20)}
                Dim ok As New Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(194, 72)}
                Dim cancel As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(275, 72)}
                f.Controls.AddRange(New Control() {lbl, tb, ok, cancel})
                f.AcceptButton = ok : f.CancelButton = cancel
                Return If(f.ShowDialog() = DialogResult.OK, tb.Text, Nothing)
            End Using
        End Function
        Public Shared Function Show(args As XtraInputBoxArgs) As Object
            ' Editor, Owner and DefaultButtonIndex are ignored in this stub, so the answer is
            ' always the string from a plain text box, or Nothing when cancelled. DevExpress
            ' instead shows args.Editor and returns that editor's value.
            Return Show(args.Prompt, args.Caption, Convert.ToString(args.DefaultResponse))
        End Function
    End Class

    Public Class XtraInputBoxArgs
        Public Property Prompt As String = ""
        Public Property Caption As String = ""
        Public Property DefaultResponse As Object
        Public Property Editor As Object
        Public Property DefaultButtonIndex As Integer
        Public Property Owner As IWin32Window
    End Class

    ' Shows a control in a dialog with the given buttons.
    Public Class XtraDialog
        Public Shared Function Show(content As Control, caption As String) As DialogResult
            Return Show(Nothing, content, caption, MessageBoxButtons.OKCancel)
        End Function
        Public Shared Function Show(content As Control, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return Show(Nothing, content, caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, content As Control, caption As String) As DialogResult
            Return Show(owner, content, caption, MessageBoxButtons.OKCancel)
        End Function
        Public Shared Function Show(owner As IWin32Window, content As Control, caption As String, buttons As MessageBoxButtons) As DialogResult
            Using f As New Form() With {.Text = caption, .StartPosition = FormStartPosition.CenterParent, .ShowInTaskbar = False, .MinimizeBox = False, .MaximizeBox = False}
                Dim bar As New FlowLayoutPanel() With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
                Dim results As DialogResult()
                Select Case buttons
                    Case MessageBoxButtons.OK : results = {DialogResult.OK}
                    Case MessageBoxButtons.YesNo : results = {DialogResult.No, DialogResult.Yes}
                    Case MessageBoxButtons.YesNoCancel : results = {DialogResult.Cancel, DialogResult.No, DialogResult.Yes}
                    Case MessageBoxButtons.RetryCancel : results = {DialogResult.Cancel, DialogResult.Retry}
                    Case MessageBoxButtons.AbortRetryIgnore : results = {DialogResult.Ignore, DialogResult.Retry, DialogResult.Abort}
                    Case Else : results = {DialogResult.Cancel, DialogResult.OK}
                End Select
                For Each r In results
                    bar.Controls.Add(New Button() With {.Text = r.ToString(), .DialogResult = r})
                Next
                Dim oldParent = content.Parent
                content.Dock = DockStyle.Fill
                f.ClientSize = New Size(Math.Max(content.Width, 240), content.Height + bar.Height)
                f.Controls.Add(content)
                f.Controls.Add(bar)
                content.BringToFront()
                Dim result = f.ShowDialog(owner)
                f.Controls.Remove(content)
                Return result
            End Using
        End Function
    End Class
End Namespace
