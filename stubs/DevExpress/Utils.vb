' Stand-in for DevExpress.Utils (not available here): flyout panels, tooltips, popup menus, behaviours,
' transitions and glyph options built on Windows Forms; looks and animations are plain properties.
Imports DevExpress.Utils.Win

Namespace DevExpress.Utils
    Public Enum BeakPanelBeakLocation
        [Default] = 0
        Auto = 1
        Left = 2
        Top = 3
        Right = 4
        Bottom = 5
        Near = 6
        Far = 7
        TopRight = 8
        TopLeft = 9
        BottomRight = 10
        BottomLeft = 11
        BottomCenter = 12
        TopCenter = 13
    End Enum

    Public Enum AnchorAlignment
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Center = 5
        Near = 6
        Far = 7
        TopLeft = 8
        TopRight = 9
        BottomLeft = 10
        BottomRight = 11
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum

    Public Class FlyoutPanelOptions
        Public Property AnchorType As PopupToolWindowAnchor = PopupToolWindowAnchor.TopLeft
        Public Property CloseOnOuterClick As Boolean
        Public Property HorzIndent As Integer
        Public Property VertIndent As Integer
        ''' <summary>
        ''' AnimationType, here and in the beak options, is only stored, and the immediate arguments
        ''' are ignored: the popup appears and closes at once, whereas DevExpress slides or fades
        ''' it.
        ''' </summary>
        Public Property AnimationType As PopupToolWindowAnimation = PopupToolWindowAnimation.Slide
        Public Property Location As Point
    End Class

    Public Class FlyoutPanelBeakPanelOptions
        Public Property BeakLocation As BeakPanelBeakLocation
        ''' <summary>
        ''' BackColor, BorderColor and Opacity are never applied to the popup form in this stub,
        ''' while DevExpress paints the beak form with them.
        ''' </summary>
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Opacity As Double = 1
        Public Property CloseOnOuterClick As Boolean = True
        Public Property AnimationType As PopupToolWindowAnimation
    End Class

    Public Class FlyoutPanelButtonOptions
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.ButtonPanel.IBaseButton)
        ''' <summary>
        ''' ShowButtonPanel and the other button options are only stored: no button panel is built,
        ''' so ButtonClick is raised only through RaiseButtonClick, unlike DevExpress, which shows
        ''' the buttons and raises it on a click.
        ''' </summary>
        Public Property ShowButtonPanel As Boolean
        Public Property ButtonPanelHeight As Integer = 30
        Public Property ButtonPanelLocation As Integer
        Public Property ButtonPanelContentAlignment As ContentAlignment
        Public ReadOnly Property AppearanceButton As New AppearanceObject
    End Class

    Public Class FlyoutPanelButtonClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Public Sub New(button As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub FlyoutPanelButtonClickEventHandler(sender As Object, e As FlyoutPanelButtonClickEventArgs)

    ' A panel that stays hidden until shown as a popup (beak form) near a point or its owner control.
    Public Class FlyoutPanel
        Inherits UserControl
        Implements ISupportInitialize

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub

        Private _popup As Form
        Private _outer As OuterClick
        Private _home As Control

        ' A mouse press in the owner window outside the panel closes it (no window manager may deactivate it).
        Private Class OuterClick
            Implements IMessageFilter
            Public Panel As FlyoutPanel
            Public Popup, Owner As Form
            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                If m.Msg <> &H201 AndAlso m.Msg <> &H204 Then Return False
                Dim c = Control.FromHandle(m.HWnd)
                Dim f = If(c Is Nothing, Nothing, c.FindForm())
                If f IsNot Popup AndAlso (Owner Is Nothing OrElse f Is Owner) Then Panel.BeginInvoke(New MethodInvoker(Sub() If Panel._popup Is Popup Then Panel.HidePopup(True)))
                Return False
            End Function
        End Class
        Private _homeIndex As Integer

        Public Property OwnerControl As Control
        Public Property AlignmentControl As Control
        Public ReadOnly Property Options As New FlyoutPanelOptions
        Public ReadOnly Property OptionsBeakPanel As New FlyoutPanelBeakPanelOptions
        Public ReadOnly Property OptionsButtonPanel As New FlyoutPanelButtonOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AnimationRate As Integer

        Public Event Shown As EventHandler
        Public Event Hidden As EventHandler
        Public Event ButtonClick As FlyoutPanelButtonClickEventHandler

        Public Sub New()
            MyBase.Visible = False
        End Sub

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _popup IsNot Nothing AndAlso _popup.Visible
            End Get
        End Property

        Public Function ShowBeakForm(Optional immediate As Boolean = False) As Boolean
            Return ShowBeakForm(Cursor.Position, immediate)
        End Function

        ''' <summary>
        ''' No beak is drawn in this stub; BeakOrigin only moves a plain borderless form away from
        ''' the point, whereas DevExpress draws a callout whose beak points at it.
        ''' </summary>
        Public Function ShowBeakForm(location As Point, Optional immediate As Boolean = False) As Boolean
            ShowAt(BeakOrigin(location), OptionsBeakPanel.CloseOnOuterClick)
            Return True
        End Function

        Public Function ShowBeakForm(location As Point, immediate As Boolean, owner As Control) As Boolean
            If owner IsNot Nothing Then OwnerControl = owner
            ShowAt(BeakOrigin(location), OptionsBeakPanel.CloseOnOuterClick)
            Return True
        End Function

        Public Sub HideBeakForm(Optional immediate As Boolean = False)
            HidePopup(immediate)
        End Sub

        Public Function ShowPopup(Optional immediate As Boolean = False) As Boolean
            Dim owner = If(OwnerControl, Parent)
            Dim pt = If(owner Is Nothing, Cursor.Position, owner.PointToScreen(Point.Empty))
            If owner IsNot Nothing Then
                ' Only the anchors matched below move the panel; BottomRight, like TopLeft, leaves
                ' it at the owner's top-left corner here, whereas in DevExpress BottomRight aligns
                ' it to the owner's bottom-right corner.
                Select Case Options.AnchorType
                    Case PopupToolWindowAnchor.Bottom, PopupToolWindowAnchor.BottomLeft
                        pt.Y += owner.Height - Height
                    Case PopupToolWindowAnchor.Right, PopupToolWindowAnchor.TopRight
                        pt.X += owner.Width - Width
                    Case PopupToolWindowAnchor.Center
                        pt.Offset((owner.Width - Width) \ 2, (owner.Height - Height) \ 2)
                    Case PopupToolWindowAnchor.Manual
                        pt.Offset(Options.Location)
                End Select
            End If
            pt.Offset(Options.HorzIndent, Options.VertIndent)
            ShowAt(pt, Options.CloseOnOuterClick)
            Return True
        End Function

        Public Sub HidePopup(Optional immediate As Boolean = False)
            Dim p = _popup
            If p Is Nothing Then Return
            _popup = Nothing
            If _outer IsNot Nothing Then Application.RemoveMessageFilter(_outer) : _outer = Nothing
            p.Controls.Remove(Me)
            MyBase.Visible = False
            If _home IsNot Nothing AndAlso Not _home.IsDisposed Then
                _home.Controls.Add(Me)
                _home.Controls.SetChildIndex(Me, _homeIndex)
            End If
            p.Close()
            p.Dispose()
            RaiseEvent Hidden(Me, EventArgs.Empty)
        End Sub

        ' A beak form points at the location from beside it, so a click there still reaches the control under the pointer.
        Private Function BeakOrigin(p As Point) As Point
            Select Case OptionsBeakPanel.BeakLocation
                Case BeakPanelBeakLocation.Bottom : Return New Point(p.X - Width \ 2, p.Y - Height - 8)
                Case BeakPanelBeakLocation.Left : Return New Point(p.X + 8, p.Y - Height \ 2)
                Case BeakPanelBeakLocation.Right : Return New Point(p.X - Width - 8, p.Y - Height \ 2)
                Case Else : Return New Point(p.X - Width \ 2, p.Y + 8)
            End Select
        End Function

        Private Sub ShowAt(screenPoint As Point, closeOnOuterClick As Boolean)
            If _popup IsNot Nothing Then HidePopup(True)
            _home = Parent
            _homeIndex = If(Parent Is Nothing, 0, Parent.Controls.GetChildIndex(Me))
            If Parent IsNot Nothing Then Parent.Controls.Remove(Me)
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                                    .ClientSize = Size, .Location = screenPoint, .TopMost = True}
            Dim ownerForm = If(If(OwnerControl, _home)?.FindForm(), Form.ActiveForm)
            Location = Point.Empty
            MyBase.Visible = True
            f.Controls.Add(Me)
            Dim wa = Screen.FromPoint(screenPoint).WorkingArea
            f.Left = Math.Max(wa.Left, Math.Min(f.Left, wa.Right - f.Width))
            f.Top = Math.Max(wa.Top, Math.Min(f.Top, wa.Bottom - f.Height))
            _popup = f
            If closeOnOuterClick Then
                ' A click on the owner window closes it; a dialog opened from the panel does not.
                AddHandler f.Deactivate, Sub() If _popup Is f Then BeginInvoke(New MethodInvoker(Sub() If _popup Is f AndAlso (Form.ActiveForm Is Nothing OrElse Form.ActiveForm Is ownerForm) Then HidePopup(True)))
                _outer = New OuterClick With {.Panel = Me, .Popup = f, .Owner = ownerForm}
                Application.AddMessageFilter(_outer)
            End If
            ' Escape, or the owner window closing or hiding, closes it too.
            f.KeyPreview = True
            AddHandler f.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape AndAlso _popup Is f Then HidePopup(True)
            If ownerForm IsNot Nothing Then
                Dim gone As EventHandler = Sub() If _popup Is f AndAlso (ownerForm.IsDisposed OrElse Not ownerForm.Visible) Then HidePopup(True)
                AddHandler ownerForm.VisibleChanged, gone
                AddHandler ownerForm.FormClosed, Sub() gone(Nothing, EventArgs.Empty)
                AddHandler ownerForm.Disposed, gone
            End If
            If ownerForm IsNot Nothing AndAlso ownerForm IsNot f Then f.Show(ownerForm) Else f.Show()
            RaiseEvent Shown(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseButtonClick(b As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            RaiseEvent ButtonClick(Me, New FlyoutPanelButtonClickEventArgs(b))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _popup IsNot Nothing Then HidePopup(True)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class FlyoutPanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub

        Public Property FlyoutPanel As FlyoutPanel
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class PeekFormButton
        Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton

        Public Property Caption As String
        Public Property Image As Image
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(caption As String, image As Image)
            Me.Caption = caption : Me.Image = image
        End Sub
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs
        Public Property Show As Boolean = True
        Public Property ToolTip As String = ""
        Public Property Title As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property AllowHtmlText As DefaultBoolean
        Public Property ToolTipType As ToolTipType
        Public Property SelectedObject As Object
        Public Property SelectedControl As Control
    End Class

    Public Delegate Sub ToolTipControllerBeforeShowEventHandler(sender As Object, e As ToolTipControllerShowEventArgs)

    ' Shows tooltips through a Windows Forms ToolTip; BeforeShow lets the code change or cancel one.
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _tip As New ToolTip

        ''' <summary>
        ''' Only AutoPopDelay reaches the Windows Forms tooltip, and only in ShowHint; InitialDelay,
        ''' ReshowDelay and the look settings below are stored but never passed on, so they change
        ''' nothing here as they would in DevExpress.
        ''' </summary>
        Public Property AutoPopDelay As Integer = 5000
        Public Property InitialDelay As Integer = 500
        Public Property ReshowDelay As Integer = 100
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
        Public Property ToolTipType As ToolTipType
        Public Property AllowHtmlText As Boolean
        Public Property ToolTipLocation As Integer
        Public Property IconType As Integer
        Public Property KeepWhileHovered As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceTitle As New AppearanceObject

        Public Event BeforeShow As ToolTipControllerBeforeShowEventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Shared ReadOnly Property DefaultController As New ToolTipController

        Public Sub ShowHint(text As String, Optional title As String = "", Optional control As Control = Nothing)
            Dim e As New ToolTipControllerShowEventArgs With {.ToolTip = text, .Title = title, .SelectedControl = control}
            RaiseEvent BeforeShow(Me, e)
            ' Without a control the hint is dropped in this stub, whereas DevExpress shows it at
            ' the pointer.
            If Not e.Show OrElse control Is Nothing Then Return
            _tip.ToolTipTitle = e.Title
            _tip.Show(e.ToolTip, control, control.PointToClient(Cursor.Position), AutoPopDelay)
        End Sub

        Public Sub SetToolTip(control As Control, text As String)
            _tip.SetToolTip(control, text)
        End Sub

        ''' <summary>
        ''' Titles set per control are discarded in this stub, unlike DevExpress, which shows them
        ''' above that control's tooltip.
        ''' </summary>
        Public Sub SetTitle(control As Control, title As String)
        End Sub

        Public Sub SetSuperTip(control As Control, tip As SuperToolTip)
            ' The super tip becomes a single plain string from its ToString, so its separate
            ' title, items and images are not shown as DevExpress would show them.
            _tip.SetToolTip(control, If(tip Is Nothing, "", tip.ToString()))
        End Sub

        Public Sub HideHint()
            For Each f As Form In Application.OpenForms
                _tip.Hide(f)
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ContextItem
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Glyph As Image
        Public Property Visibility As Integer
        Public Property Tag As Object
    End Class

    Public Class ContextButton
        Inherits ContextItem
        Public Property AlignmentOptions As New Object
        Public Property ToolTip As String = ""
    End Class

    Public Class ContextItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As ContextItem
        Public ReadOnly Property DataItem As Object
        Public ReadOnly Property ItemBounds As Rectangle
        Public Sub New(item As ContextItem, dataItem As Object, bounds As Rectangle)
            Me.Item = item : Me.DataItem = dataItem : ItemBounds = bounds
        End Sub
    End Class

    Public Delegate Sub ContextItemClickEventHandler(sender As Object, e As ContextItemClickEventArgs)

    Public NotInheritable Class Guard
        Private Sub New()
        End Sub

        Public Shared Sub ArgumentNotNull(value As Object, name As String)
            If value Is Nothing Then Throw New ArgumentNullException(name)
        End Sub

        Public Shared Sub ArgumentIsNotNullOrEmpty(value As String, name As String)
            If String.IsNullOrEmpty(value) Then Throw New ArgumentException(name & " is empty", name)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Win
    Public Enum PopupToolWindowAnchor
        Manual = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        TopLeft = 5
        TopRight = 6
        BottomLeft = 7
        BottomRight = 8
        Center = 9
    End Enum

    Public Enum PopupToolWindowAnimation
        Slide = 0
        Fade = 1
        None = 2
    End Enum
End Namespace

Namespace DevExpress.Utils.Svg
    ' A vector image from resources; kept as its bytes and drawn as a blank placeholder.
    <Serializable>
    <TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
        Public Property Data As Byte()

        Public Sub New()
        End Sub

        Public Sub New(stream As IO.Stream)
            Using ms As New IO.MemoryStream
                stream.CopyTo(ms)
                Data = ms.ToArray()
            End Using
        End Sub

        Public Shared Function FromFile(path As String) As SvgImage
            Using fs = IO.File.OpenRead(path)
                Return New SvgImage(fs)
            End Using
        End Function

        Public Shared Function FromStream(stream As IO.Stream) As SvgImage
            Return New SvgImage(stream)
        End Function

        ''' <summary>
        ''' Every rendering, including the 16 by 16 one made by the conversion to Image, is a blank
        ''' transparent bitmap at least 1 by 1 pixel, so Size(0, 10) gives 1 by 10; Data is never
        ''' parsed, whereas DevExpress draws the vector image.
        ''' </summary>
        Public Function Render(size As Size) As Image
            Return New Bitmap(Math.Max(1, size.Width), Math.Max(1, size.Height))
        End Function

        Public Shared Widening Operator CType(img As SvgImage) As Image
            Return If(img Is Nothing, Nothing, img.Render(New Size(16, 16)))
        End Operator
    End Class

    ''' <summary>Designer resources keep an svg image as bytes; the resource reader turns them back here.</summary>
    Public Class SvgImageConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is Byte() Then Return New SvgImage() With {.Data = CType(value, Byte())}
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Public Class SvgImageCollection
        Inherits Dictionary(Of String, SvgImage)
    End Class
End Namespace

Namespace DevExpress.Utils.Menu
    Public Class DXMenuItem
        Public Property Caption As String = ""
        Public Property Image As Image
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property BeginGroup As Boolean
        Public Property Tag As Object
        Public Property Shortcut As Shortcut
        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub

        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Sub New(caption As String, click As EventHandler, image As Image)
            Me.New(caption, click)
            Me.Image = image
        End Sub

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class DXMenuCheckItem
        Inherits DXMenuItem
        ''' <summary>
        ''' Fill does not pass Checked on to the ToolStrip item, so a check item shows no check
        ''' mark, unlike in DevExpress.
        ''' </summary>
        Public Property Checked As Boolean
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            MyBase.New(caption)
        End Sub
    End Class

    Public Class DXMenuItemCollection
        Inherits ObjectModel.Collection(Of DXMenuItem)

        Default Public Overloads ReadOnly Property Item(caption As String) As DXMenuItem
            Get
                Return Me.FirstOrDefault(Function(i) String.Equals(i.Caption.Replace("&", ""), caption, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem
        Public ReadOnly Property Items As New DXMenuItemCollection
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            MyBase.New(caption)
        End Sub
    End Class

    ' A popup menu's items, shown as a ContextMenuStrip.
    Public Class DXPopupMenu
        Inherits DXSubMenuItem

        Public Sub New()
        End Sub

        Public Sub ShowPopup(control As Control, pt As Point)
            MenuManagerHelper.ShowMenu(Me, Nothing, Nothing, control, pt)
        End Sub
    End Class

    Public NotInheritable Class MenuManagerHelper
        Private Sub New()
        End Sub

        Private Shared Sub Fill(items As ToolStripItemCollection, source As DXMenuItemCollection)
            For Each i In source
                If Not i.Visible Then Continue For
                If i.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator)
                Dim t As New ToolStripMenuItem(i.Caption, i.Image) With {.Enabled = i.Enabled}
                Dim item = i
                AddHandler t.Click, Sub() item.PerformClick()
                Dim sm = TryCast(i, DXSubMenuItem)
                If sm IsNot Nothing Then Fill(t.DropDownItems, sm.Items)
                items.Add(t)
            Next
        End Sub

        ''' <summary>
        ''' lookAndFeel and menuManager are ignored, so the menu is a plain ContextMenuStrip rather
        ''' than one skinned by DevExpress.
        ''' </summary>
        Public Shared Sub ShowMenu(menu As DXPopupMenu, lookAndFeel As Object, menuManager As Object, control As Control, pt As Point)
            If menu Is Nothing OrElse control Is Nothing Then Return
            Dim cms As New ContextMenuStrip
            Fill(cms.Items, menu.Items)
            AddHandler cms.Closed, Sub() control.BeginInvoke(New MethodInvoker(AddressOf cms.Dispose))
            cms.Show(control, pt)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors
    Public MustInherit Class Behavior
    End Class

    ' Keeps the behaviours attached to each target; the glyph behaviours only change looks.
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly _map As New Dictionary(Of Object, List(Of Behavior))

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetBehaviors(target As Object, behaviors As Behavior())
            _map(target) = New List(Of Behavior)(behaviors)
        End Sub

        Public Function GetBehaviors(target As Object) As Behavior()
            Dim l As List(Of Behavior) = Nothing
            Return If(_map.TryGetValue(target, l), l.ToArray(), New Behavior() {})
        End Function

        ''' <summary>
        ''' Attach does nothing in this stub: no behaviour of type T is created or stored, so
        ''' GetBehaviors does not list it, whereas DevExpress attaches it to the target.
        ''' </summary>
        Public Sub Attach(Of T As Behavior)(target As Object)
        End Sub

        Public Sub Detach(target As Object)
            _map.Remove(target)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors.Common
    ''' <summary>
    ''' The source type, options and size are only kept; no glyph is painted, unlike DevExpress,
    ''' which draws a letter glyph for items that have no image.
    ''' </summary>
    Public Class StubGlyphBehavior
        Inherits Behavior

        Public ReadOnly Property SourceType As Type
        Public ReadOnly Property Options As Drawing.StubGlyphOptions
        Public ReadOnly Property GlyphSize As Size

        Private Sub New(sourceType As Type, options As Drawing.StubGlyphOptions, size As Size)
            Me.SourceType = sourceType : Me.Options = options : GlyphSize = size
        End Sub

        Public Shared Function Create(sourceType As Type, Optional options As Drawing.StubGlyphOptions = Nothing, Optional size As Size = Nothing) As StubGlyphBehavior
            Return New StubGlyphBehavior(sourceType, options, size)
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum GlyphBackgroundType
        Rectangle = 0
        Rounded = 1
        Ellipse = 2
        Sharp = 3
        Round = 4
        Small = 5
        Swirls = 6
        Gray = 7
        Circular = 8
    End Enum

    Public Enum GlyphTextSymbolCount
        One = 0
        Two = 1
        Three = 2
    End Enum

    Public Class StubGlyphOptions
        Public Property Type As GlyphBackgroundType
        Public Property LetterCount As GlyphTextSymbolCount = GlyphTextSymbolCount.Two
        Public Property CaseMode As Integer
        Public Property ColorMode As Integer
        Public Property RandomizeColors As Boolean
        Public Property UseFont As Boolean
        Public Property CornerRadius As Integer
        Public Property CaseSensitive As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.BehaviorSource
    Public Class StubGlyphBehaviorSourceForGridColumn
    End Class
End Namespace

Namespace DevExpress.Utils.Animation
    Public MustInherit Class BaseTransition
        Public Property FrameCount As Integer = 1000
        Public Property FrameInterval As Integer = 10
        Public Property EasingMode As DevExpress.Data.Utils.EasingMode
        Public Property Parameters As New Object
    End Class

    Public Class FadeTransition
        Inherits BaseTransition
    End Class

    Public Class ShapeTransition
        Inherits BaseTransition
    End Class

    Public Class SlideTransition
        Inherits BaseTransition
    End Class

    Public Class PushTransition
        Inherits BaseTransition
    End Class

    Public Class ZoomTransition
        Inherits BaseTransition
    End Class

    Public Class CoverTransition
        Inherits BaseTransition
    End Class

    Public Class DissolveTransition
        Inherits BaseTransition
    End Class

    Public Class ClockTransition
        Inherits BaseTransition
    End Class

    Public Class CombTransition
        Inherits BaseTransition
    End Class

    Public Enum Transitions
        Fade = 0
        Slide = 1
        Push = 2
        Shape = 3
        Rotation = 4
        Reveal = 5
        RevealFade = 6
        OverlapUp = 7
        Flip = 8
        CrossFade = 9
        Dissolve = 10
        Zoom = 11
        Cover = 12
        Comb = 13
        Clock = 14
    End Enum

    Public Class Transition
        Public Property Control As Control
        Public Property TransitionType As BaseTransition
        Public Property ShowWaitingIndicator As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property LineWaitingIndicatorProperties As New WaitingIndicatorProperties
        Public ReadOnly Property WaitingAnimatorProperties As New WaitingIndicatorProperties
        Public ReadOnly Property WaitingIndicatorProperties As New WaitingIndicatorProperties
        Public Property EasingMode As DevExpress.Data.Utils.EasingMode
        Public ReadOnly Property BarWaitingIndicatorProperties As New WaitingIndicatorProperties
        Public ReadOnly Property RingWaitingIndicatorProperties As New WaitingIndicatorProperties
        Public Property WaitingAnimatorType As WaitingAnimatorType
    End Class

    Public Enum WaitingAnimatorType
        [Default] = 0
        Ring = 1
        Line = 2
        Bar = 3
    End Enum

    Public Class WaitingIndicatorProperties
        Public Property AnimationElementCount As Integer
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property AnimationSpeed As Integer
        Public Property AnimationElementImage As Image
        Public Property ShowCaption As Boolean = True
        Public Property ShowDescription As Boolean = True
        Public Property Padding As Padding
        Public Property ContentAlignment As ContentAlignment
        Public Property AllowBackground As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ' Transitions between a control's states: the change shows at once, with no animation.
    Public Class TransitionManager
        Inherits Component

        Public ReadOnly Property Transitions As New List(Of Transition)
        Public Property ShowWaitingIndicator As Boolean = True
        Public Property FrameCount As Integer = 1000
        Public Property FrameInterval As Integer = 10
        Public ReadOnly Property IsTransition As Boolean

        Public Event BeforeTransitionStarts As EventHandler
        Public Event AfterTransitionEnds As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' StartTransition only sets the flag and raises BeforeTransitionStarts; no snapshot is
        ''' taken and EndTransition plays no animation, so the Transitions list, frame settings and
        ''' waiting indicator have no effect, unlike in DevExpress.
        ''' </summary>
        Public Sub StartTransition(control As Control)
            _IsTransition = True
            RaiseEvent BeforeTransitionStarts(Me, EventArgs.Empty)
        End Sub

        Public Sub EndTransition()
            _IsTransition = False
            RaiseEvent AfterTransitionEnds(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.VisualEffects
    Public MustInherit Class AdornerElement
        Public Property TargetElement As Object
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class

    Public Class Badge
        Inherits AdornerElement
        Public Property Text As String = ""
        Public ReadOnly Property Properties As New BadgeProperties
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class BadgeProperties
        Public Property Text As String = ""
        Public Property Location As ContentAlignment
        Public Property Offset As Point
        Public Property PaintStyle As Integer
        Public Property TextMargin As Padding
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property ImageStretchMargins As Padding
    End Class

    Public Class Guide
        Inherits AdornerElement
        Public Property Description As String = ""
        Public Property Title As String = ""
    End Class

    Public Class QueryGuideFlyoutControlEventArgs
        Inherits EventArgs
        Public Property Control As Control
        Public ReadOnly Property SelectedElement As Guide
            Get
                Return Guide
            End Get
        End Property
        Public ReadOnly Property Guide As Guide
        Public Sub New(guide As Guide)
            Me.Guide = guide
        End Sub
    End Class

    Public Delegate Sub QueryGuideFlyoutControlEventHandler(sender As Object, e As QueryGuideFlyoutControlEventArgs)

    ' Holds badges and guides over the owner's controls; they are plain properties here.
    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub

        Public Property Owner As Control
        ''' <summary>
        ''' Elements are only held in a list: badges and guides are never drawn over Owner, and
        ''' QueryGuideFlyoutControl is never raised, unlike in DevExpress.
        ''' </summary>
        Public ReadOnly Property Elements As New List(Of AdornerElement)
        Public Property ShowGuides As DefaultBoolean

        Public Event QueryGuideFlyoutControl As QueryGuideFlyoutControlEventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.DragDrop
    ''' <summary>
    ''' This component exposes no drag events and handles nothing, unlike DevExpress, where it
    ''' raises DragOver, DragDrop and related events for the controls it is attached to.
    ''' </summary>
    Public Class DragDropEvents
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Controls
    Public Enum SnapMode
        None = 0
        OwnerControl = 1
        SnapForms = 2
        All = 3
    End Enum
End Namespace
