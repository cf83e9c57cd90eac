' Stand-in for DevExpress.XtraBars.Docking2010, .Docking and .Alerter (not available here): button panels, flyout dialogs, dock panels and alert windows built on Windows Forms.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.ButtonPanel
    Public Interface IBaseButton
    End Interface
End Namespace

Namespace DevExpress.XtraBars.Docking2010

    Public Enum ImageLocation
        [Default]
        AboveText
        BelowText
        BeforeText
        AfterText
        MiddleCenter
        MiddleLeft
        MiddleRight
        TopCenter
        TopLeft
        TopRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum
    Public Enum ButtonStyle
        PushButton
        CheckButton
    End Enum

    Public Interface IButtonProperties
        Property Caption As String
        Property Image As Image
        Property Tag As Object
        Property Enabled As Boolean
        Property Visible As Boolean
        Property Checked As Boolean
        Property ToolTip As String
    End Interface

    Public Interface IButton
        Inherits DevExpress.XtraEditors.ButtonPanel.IBaseButton
        ReadOnly Property Properties As IButtonProperties
    End Interface

    ''' <summary>A button's settings; a change updates the button that shows it.</summary>
    Public Class ButtonProperties
        Implements IButtonProperties
        Friend Changed As Action
        Private _caption As String = ""
        Private _image As Image
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _checked As Boolean
        Private Sub Notify()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Public Property Caption As String Implements IButtonProperties.Caption
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Notify()
            End Set
        End Property
        Public Property Image As Image Implements IButtonProperties.Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Notify()
            End Set
        End Property
        Public Property Tag As Object Implements IButtonProperties.Tag
        Public Property ToolTip As String Implements IButtonProperties.ToolTip
        Public Property Enabled As Boolean Implements IButtonProperties.Enabled
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Notify()
            End Set
        End Property
        Public Property Visible As Boolean Implements IButtonProperties.Visible
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Notify()
            End Set
        End Property
        Public Property Checked As Boolean Implements IButtonProperties.Checked
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                Notify()
            End Set
        End Property
        Public Property UseCaption As Boolean = True
        Public Property UseImage As Boolean = True
        Public Property Style As ButtonStyle
        Public Property ImageLocation As ImageLocation
        ''' <summary>
        ''' GroupIndex is only stored here. PerformClick toggles a check button on its own, so
        ''' buttons that share a group index do not uncheck one another in this stub. In DevExpress,
        ''' check buttons with the same GroupIndex act as a radio group.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property SuperTip As SuperToolTip
    End Class

    Public Class BaseButton
        Implements IButton
        Public Sub New()
        End Sub
        Public Sub New(caption As String, image As Image)
            Properties.Caption = caption
            Properties.Image = image
        End Sub
        Public ReadOnly Property Properties As New ButtonProperties()
        Private ReadOnly Property IButton_Properties As IButtonProperties Implements IButton.Properties
            Get
                Return Properties
            End Get
        End Property
        Public Property Caption As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
        Public Property Image As Image
            Get
                Return Properties.Image
            End Get
            Set(value As Image)
                Properties.Image = value
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return Properties.Tag
            End Get
            Set(value As Object)
                Properties.Tag = value
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return Properties.Enabled
            End Get
            Set(value As Boolean)
                Properties.Enabled = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return Properties.Visible
            End Get
            Set(value As Boolean)
                Properties.Visible = value
            End Set
        End Property
        Public Property Checked As Boolean
            Get
                Return Properties.Checked
            End Get
            Set(value As Boolean)
                Properties.Checked = value
            End Set
        End Property
        Public Property ToolTip As String
            Get
                Return Properties.ToolTip
            End Get
            Set(value As String)
                Properties.ToolTip = value
            End Set
        End Property
        Public Property ImageOptions As New BarItemImageOptions()
    End Class

    Public Class WindowsUIButton
        Inherits BaseButton
        Public Sub New()
        End Sub
        Public Sub New(caption As String, image As Image)
            MyBase.New(caption, image)
        End Sub
        ''' <summary>The designer's full form: caption, image, image index, image location, style, tool tip, use caption, width, visible, super tip, use image, checked, enabled, appearance, tag, group index, is left, is separator.</summary>
        Public Sub New(caption As String, image As Image, imageIndex As Integer, imageLocation As ImageLocation, style As ButtonStyle, toolTip As String, useCaption As Boolean, width As Integer, visible As Boolean, superTip As SuperToolTip, useImage As Boolean, checked As Boolean, enabled As Boolean, appearance As Object, tag As Object, groupIndex As Integer, isLeft As Boolean, isSeparator As Boolean)
            MyBase.New(caption, image)
            With Properties
                .ImageLocation = imageLocation
                .Style = style
                .ToolTip = toolTip
                .UseCaption = useCaption
                .Width = width
                .Visible = visible
                .SuperTip = superTip
                .UseImage = useImage
                .Checked = checked
                .Enabled = enabled
                .Tag = tag
                .GroupIndex = groupIndex
                .IsLeft = isLeft
            End With
            Me.IsSeparator = isSeparator
        End Sub
        Public Property IsSeparator As Boolean
        Public Property UseCaption As Boolean
            Get
                Return Properties.UseCaption
            End Get
            Set(value As Boolean)
                Properties.UseCaption = value
            End Set
        End Property
        Public Property Style As ButtonStyle
            Get
                Return Properties.Style
            End Get
            Set(value As ButtonStyle)
                Properties.Style = value
            End Set
        End Property
    End Class


    Public Class ButtonEventArgs
        Inherits EventArgs
        Public Sub New(button As IButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As IButton
    End Class
    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)

    Public Class ButtonCollection
        Inherits List(Of DevExpress.XtraEditors.ButtonPanel.IBaseButton)
        Private ReadOnly _owner As WindowsUIButtonPanel
        Friend Sub New(owner As WindowsUIButtonPanel)
            _owner = owner
        End Sub
        Public Overloads Sub Add(b As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            MyBase.Add(b)
            _owner.RefreshButtons()
        End Sub
        Public Overloads Sub AddRange(bs As DevExpress.XtraEditors.ButtonPanel.IBaseButton())
            MyBase.AddRange(bs)
            _owner.RefreshButtons()
        End Sub
        Public Overloads Sub Clear()
            MyBase.Clear()
            _owner.RefreshButtons()
        End Sub
        Public Overloads Sub Remove(b As DevExpress.XtraEditors.ButtonPanel.IBaseButton)
            MyBase.Remove(b)
            _owner.RefreshButtons()
        End Sub
    End Class

    ''' <summary>A row of buttons, ButtonInterval apart, wrapped when WrapButtons: a button without a caption is its image, its tool tip a tool tip; a click raises ButtonClick with the button, then Click.</summary>
    Public Class WindowsUIButtonPanel
        Inherits FlowLayoutPanel
        Public Sub New()
            Buttons = New ButtonCollection(Me)
            WrapContents = False
        End Sub
        Public Event ButtonClick As ButtonEventHandler
        Public ReadOnly Property Buttons As ButtonCollection
        Public Property ButtonBackgroundImages As Object
        Public Property ButtonInterval As Integer
        Public Property WrapButtons As Boolean
            Get
                Return WrapContents
            End Get
            Set(value As Boolean)
                WrapContents = value
            End Set
        End Property
        Private ReadOnly _tips As New System.Windows.Forms.ToolTip()
        Public Property ContentAlignment As ContentAlignment
        ''' <summary>
        ''' Orientation, ContentAlignment, ButtonBackgroundImages and AppearanceButton are only
        ''' stored in this stub. The panel always flows its buttons left to right from its top-left
        ''' corner. DevExpress stacks the buttons vertically for a vertical orientation and aligns
        ''' them by ContentAlignment.
        ''' </summary>
        Public Property Orientation As Orientation
        Public ReadOnly Property AppearanceButton As New DevExpress.XtraBars.Navigation.PageButtonAppearances()

        Friend Sub RefreshButtons()
            SuspendLayout()
            Controls.Clear()
            For Each ib In Buttons
                Dim b = TryCast(ib, IButton)
                If b Is Nothing Then Continue For
                Dim wb = TryCast(ib, WindowsUIButton)
                If wb IsNot Nothing AndAlso wb.IsSeparator Then
                    Controls.Add(New Label With {.Width = 2, .Height = 32, .BorderStyle = BorderStyle.Fixed3D})
                    Continue For
                End If
                Dim c As New Button With {.FlatStyle = FlatStyle.Flat, .TextImageRelation = TextImageRelation.ImageAboveText, .Margin = New Padding(If(Controls.Count = 0, 0, ButtonInterval), 0, 0, 0)}
                Dim bp = TryCast(b.Properties, ButtonProperties)
                Dim update As Action = Sub()
                                           c.Text = If(bp Is Nothing OrElse bp.UseCaption, b.Properties.Caption, "")
                                           c.Image = If(bp Is Nothing OrElse bp.UseImage, b.Properties.Image, Nothing)
                                           c.AutoSize = c.Text <> ""
                                           If c.Text = "" Then c.Size = If(c.Image Is Nothing, New Size(16, 16), c.Image.Size) + New Size(8, 8)
                                           _tips.SetToolTip(c, b.Properties.ToolTip)
                                           c.Enabled = b.Properties.Enabled
                                           c.Visible = b.Properties.Visible
                                           c.BackColor = If(b.Properties.Checked, SystemColors.Highlight, Color.Transparent)
                                       End Sub
                If bp IsNot Nothing Then bp.Changed = update
                update()
                AddHandler c.Click, Sub() PerformClick(b)
                Controls.Add(c)
            Next
            ResumeLayout()
        End Sub

        Public Sub PerformClick(b As IButton)
            If Not Enabled OrElse Not b.Properties.Enabled Then Return
            Dim bp = TryCast(b.Properties, ButtonProperties)
            If bp IsNot Nothing AndAlso bp.Style = ButtonStyle.CheckButton Then
                bp.Checked = Not bp.Checked
            End If
            RaiseEvent ButtonClick(Me, New ButtonEventArgs(b))
            OnClick(EventArgs.Empty)
        End Sub
    End Class

    Public Class DocumentManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property MenuManager As Object
        ''' <summary>
        ''' Setting View has no effect in this stub, and no tabs appear. In DevExpress, a TabbedView
        ''' assigned here shows the form's MDI children as tab pages.
        ''' </summary>
        Public Property View As DevExpress.XtraBars.Docking2010.Views.BaseView
        Public ReadOnly Property ViewCollection As New List(Of DevExpress.XtraBars.Docking2010.Views.BaseView)
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Interface IBaseDocumentProperties
        Property AllowClose As Boolean
        Property AllowFloat As Boolean
        Property AllowActivate As Boolean
    End Interface

    Public Class BaseDocumentProperties
        Implements IBaseDocumentProperties
        Public Property AllowClose As Boolean = True Implements IBaseDocumentProperties.AllowClose
        Public Property AllowFloat As Boolean = True Implements IBaseDocumentProperties.AllowFloat
        Public Property AllowActivate As Boolean = True Implements IBaseDocumentProperties.AllowActivate
    End Class

    Public Class BaseView
        Inherits Component
        Public ReadOnly Property DocumentProperties As IBaseDocumentProperties = New BaseDocumentProperties()
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class TabbedView
        Inherits DevExpress.XtraBars.Docking2010.Views.BaseView
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.WindowsUI

    Public Enum FlyoutStyle
        Popup
        MessageBox
        WindowsUI8
    End Enum

    Public Class Flyout
        Inherits Component
        Public Property Action As FlyoutAction
        Public Property Properties As New FlyoutProperties()
        Public Property Caption As String = ""
    End Class

    Public Class FlyoutCommand
        Public Property Text As String = ""
        Public Property Result As DialogResult
        Public Property Image As Image
        Public Property Tag As Object
    End Class

    Public Class FlyoutAction
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public ReadOnly Property Commands As New List(Of FlyoutCommand)
    End Class

    Public Class FlyoutProperties
        Public Property Style As FlyoutStyle = FlyoutStyle.MessageBox
        Public Property ButtonSize As Size = New Size(100, 30)
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property CloseOnOuterClick As DefaultBoolean
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property AppearanceDescription As New AppearanceObject()
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010.Customization

    ''' <summary>A modal window over its owner showing a control (whose host's DialogResult ends it) or an action's text and command buttons.</summary>
    Public Class FlyoutDialog
        Inherits Form
        Private ReadOnly _content As Control

        Public Sub New(owner As Control, content As Control)
            Me.New(owner, content, Nothing)
        End Sub
        Public Sub New(owner As Control, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction)
            Me.New(owner, Nothing, action)
        End Sub
        Public Sub New(owner As Control, content As Control, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction)
            OwnerControl = owner
            _content = content
            Me.Action = action
            ' This stub stands in with an ordinary framed dialog centred on its parent, and
            ' Properties.Style and Alignment are ignored. DevExpress draws the flyout inside the
            ' owner form, over a dimmed view of that form, with no window frame of its own.
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            MinimizeBox = False
            MaximizeBox = False
            Dim ownerForm = If(owner Is Nothing, Nothing, If(TryCast(owner, Form), owner.FindForm()))
            Text = If(ownerForm IsNot Nothing, ownerForm.Text, "")
        End Sub
        Public ReadOnly Property OwnerControl As Control
        Public Property Action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction
        Public Property Properties As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties()
        Public ReadOnly Property Commands As New List(Of DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand)

        Protected Overrides Sub OnLoad(e As EventArgs)
            BuildContent()
            MyBase.OnLoad(e)
        End Sub

        Private Sub BuildContent()
            Controls.Clear()
            Dim cmds As New List(Of DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand)(Commands)
            If Action IsNot Nothing Then cmds.AddRange(Action.Commands)
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .AutoSize = True, .Padding = New Padding(6)}
            For Each c In cmds
                Dim cmd = c
                Dim b As New Button With {.Text = cmd.Text, .Size = Properties.ButtonSize, .Image = cmd.Image, .TextImageRelation = TextImageRelation.ImageBeforeText}
                AddHandler b.Click, Sub() DialogResult = cmd.Result
                buttons.Controls.Add(b)
            Next
            If _content IsNot Nothing Then
                ClientSize = New Size(Math.Max(_content.Width, 200), _content.Height + If(cmds.Count > 0, Properties.ButtonSize.Height + 14, 0))
                Dim asForm = TryCast(_content, Form)
                If asForm IsNot Nothing Then
                    asForm.TopLevel = False
                    asForm.FormBorderStyle = FormBorderStyle.None
                    asForm.Visible = True
                End If
                _content.Location = Point.Empty
                _content.Dock = If(_content.Dock = DockStyle.None, DockStyle.Fill, _content.Dock)
                Controls.Add(_content)
            ElseIf Action IsNot Nothing Then
                If cmds.Count = 0 Then
                    Dim ok As New Button With {.Text = "OK", .Size = Properties.ButtonSize, .DialogResult = DialogResult.OK}
                    buttons.Controls.Add(ok)
                    AcceptButton = ok
                End If
                Dim descLabel As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12), .Text = Action.Description}
                Dim captionLabel As New Label With {.Dock = DockStyle.Top, .Padding = New Padding(12, 12, 12, 0), .Height = 40, .Text = Action.Caption, .Font = New Font(Font.FontFamily, 14.0F, FontStyle.Bold)}
                Controls.Add(descLabel)
                Controls.Add(captionLabel)
                Text = Action.Caption
                ClientSize = New Size(480, 200)
            End If
            If buttons.Controls.Count > 0 Then Controls.Add(buttons)
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            If _content IsNot Nothing Then Controls.Remove(_content)
            MyBase.OnFormClosed(e)
        End Sub

        Public Overloads Function ShowDialog() As DialogResult
            Dim ownerForm = If(OwnerControl Is Nothing, Nothing, If(TryCast(OwnerControl, Form), OwnerControl.FindForm()))
            If ownerForm IsNot Nothing AndAlso ownerForm.Visible AndAlso Not ownerForm.IsDisposed Then Return MyBase.ShowDialog(ownerForm)
            Return MyBase.ShowDialog()
        End Function

        Public Overloads Shared Function Show(owner As Control, content As Control) As DialogResult
            Using f As New FlyoutDialog(owner, content)
                Return f.ShowDialog()
            End Using
        End Function
        Public Overloads Shared Function Show(owner As Control, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction) As DialogResult
            Using f As New FlyoutDialog(owner, action)
                Return f.ShowDialog()
            End Using
        End Function
        Public Overloads Shared Function Show(owner As Control, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction, properties As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties) As DialogResult
            Using f As New FlyoutDialog(owner, action)
                If properties IsNot Nothing Then f.Properties = properties
                Return f.ShowDialog()
            End Using
        End Function
        Public Overloads Shared Function Show(owner As Control, content As Control, action As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction, properties As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties) As DialogResult
            Using f As New FlyoutDialog(owner, content, action)
                If properties IsNot Nothing Then f.Properties = properties
                Return f.ShowDialog()
            End Using
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum
    Public Enum DockVisibility
        Visible
        Hidden
        AutoHide
    End Enum

    Public Class CustomHeaderButton
        Inherits DevExpress.XtraBars.Docking2010.BaseButton
        Public Sub New()
        End Sub
        Public Sub New(caption As String, image As Image)
            MyBase.New(caption, image)
        End Sub
    End Class

    Public Class ControlContainer
        Inherits Panel
    End Class

    Public Class AutoHideContainer
        Inherits Panel
    End Class

    Public Class DockPanelOptions
        Public Property ShowCloseButton As Boolean = True
        Public Property ResizeDirection As DevExpress.XtraBars.Docking.Helpers.ResizeDirection
    End Class

    ''' <summary>A captioned side panel of a form; Visibility Hidden hides it.</summary>
    Public Class DockPanel
        Inherits Panel
        Private _visibility As DockVisibility = DockVisibility.Visible
        Private _dock As DockingStyle = DockingStyle.Left
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Public Sub New()
            Controls.Add(_caption)
            Width = 200
        End Sub
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property FloatSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property Index As Integer
        Public Property Tabbed As Boolean
        Public Property ActiveChild As DockPanel
        Public ReadOnly Property Options As New DockPanelOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property ControlContainer As ControlContainer
        Public Overrides Property Text As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = DockStyle.Fill
                    ' Float only undocks the panel inside its current parent in this stub, and
                    ' FloatSize is never applied. DevExpress moves a floating panel into a
                    ' separate floating window.
                    Case Else : MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                ' AutoHide leaves the panel docked and fully shown in this stub. DevExpress
                ' collapses an auto-hidden panel to a tab on the form's edge.
                Visible = value <> DockVisibility.Hidden
            End Set
        End Property
        Public Sub Show()
            Visibility = DockVisibility.Visible
        End Sub
        Public Shadows Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub
        ''' <summary>Collapses an auto-hidden panel's slide-out; auto-hidden panels stay open here, so nothing changes.</summary>
        Public Sub HideImmediately()
        End Sub
        Public Sub Close()
            Visibility = DockVisibility.Hidden
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is ControlContainer Then
                ControlContainer = DirectCast(e.Control, ControlContainer)
                ControlContainer.Dock = DockStyle.Fill
                ControlContainer.BringToFront()
            End If
        End Sub
    End Class

    Public Class DockPanelCollection
        Inherits List(Of DockPanel)
    End Class

    ''' <summary>Keeps a form's dock panels.</summary>
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' Form, Images and RootPanels are only stored, and EndInit does nothing but hide the
        ''' HiddenPanels. Each DockPanel therefore docks by its own Dock setting in whatever parent
        ''' holds it. DevExpress instead docks the root panels into this form and arranges them
        ''' itself.
        ''' </summary>
        Public Property Form As Control
        Public Property MenuManager As Object
        Public Property Images As Object
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property RootPanels As New DockPanelCollection()
        Public ReadOnly Property HiddenPanels As New DockPanelCollection()
        Public ReadOnly Property AutoHideContainers As New List(Of AutoHideContainer)
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In HiddenPanels
                p.Visibility = DockVisibility.Hidden
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking.Helpers
    Public Enum ResizeDirection
        None
        All
        EastWest
        VerticalDirection
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertFormControlBoxPosition
        Top
        Right
    End Enum
    Public Enum AlertFormDisplaySpeed
        Slow
        Moderate
        Fast
    End Enum
    Public Enum AlertFormLocation
        TopLeft
        TopRight
        BottomLeft
        BottomRight
    End Enum
    Public Enum AlertFormShowingEffect
        FadeIn
        SlideHorizontal
        SlideVertical
        MoveHorizontal
        MoveVertical
    End Enum

    Public Delegate Sub AlertFormClosedEventHandler(sender As Object, e As AlertFormClosedEventArgs)
    Public Class AlertFormClosedEventArgs
        Inherits EventArgs
        Public Sub New(alertForm As Form)
            Me.AlertForm = alertForm
        End Sub
        Public ReadOnly Property AlertForm As Form
    End Class

    ''' <summary>Shows a small window with a caption and text near a screen corner; it closes itself after a few seconds.</summary>
    Public Class AlertControl
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property AllowHotTrack As Boolean = True
        Public Property AutoHeight As Boolean
        Public Property AutoFormDelay As Integer = 7000
        Public Property ControlBoxPosition As AlertFormControlBoxPosition
        ''' <summary>
        ''' FormDisplaySpeed, FormShowingEffect, ControlBoxPosition, AutoHeight and the pin, tool
        ''' tip and hot-track options are only stored in this stub, so the alert window appears at
        ''' once. DevExpress animates the alert in, by default with a fade.
        ''' </summary>
        Public Property FormDisplaySpeed As AlertFormDisplaySpeed
        Public Property FormLocation As AlertFormLocation = AlertFormLocation.BottomRight
        Public Property FormShowingEffect As AlertFormShowingEffect
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowPinButton As Boolean = True
        Public Property ShowToolTips As Boolean = True
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        ''' <summary>Raised once an alert window is gone, whether its delay ran out or the user closed it.</summary>
        Public Event FormClosed As AlertFormClosedEventHandler
        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, caption, text, Nothing)
        End Sub
        Public Sub Show(owner As Form, caption As String, text As String, allowHotTrack As Boolean, image As Image)
            Show(owner, caption, text, image)
        End Sub
        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            ' Mono draws a tool window's close box itself and loses its click while a dialog is modal; the window manager's close box is used.
            Dim f As New AlertForm With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .TopMost = True, .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 120), .ControlBox = ShowCloseButton}
            f.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = text, .Padding = New Padding(8), .Image = image, .ImageAlign = ContentAlignment.MiddleLeft})
            Dim wa = Screen.PrimaryScreen.WorkingArea
            Dim x = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.BottomLeft, wa.Left, wa.Right - f.Width)
            Dim y = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.TopRight, wa.Top, wa.Bottom - f.Height)
            f.Location = New Point(x, y)
            AddHandler f.Disposed, Sub() RaiseEvent FormClosed(Me, New AlertFormClosedEventArgs(f))
            Dim t As New Timer With {.Interval = Math.Max(1000, AutoFormDelay)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   f.Close()
                               End Sub
            f.Show()
            t.Start()
        End Sub
        ''' <summary>Mono's Form drops WM_CLOSE (Close and the close box) while it is disabled or another form is modal, as when the alert is shown while a dialog is built or open; the alert closes all the same.</summary>
        Private Class AlertForm
            Inherits Form
            Protected Overrides Sub WndProc(ByRef m As Message)
                If m.Msg = &H10 Then Dispose() Else MyBase.WndProc(m)
            End Sub
        End Class
    End Class

End Namespace
