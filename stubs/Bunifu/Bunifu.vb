' Stand-in for Bunifu UI (not available here): a transition that shows controls at once and a drag control that moves a form with the mouse.

Namespace BunifuAnimatorNS

    Public Enum DecorationType
        None
    End Enum

    Public Enum AnimationType
        VertSlide
    End Enum

    ''' <summary>Animation settings: plain values, no animation is played.</summary>
    Public Class Animation
        Public Shared ReadOnly Property Transparent As New Animation()
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class

    Public Class BunifuTransition
        Inherits Component

        Public Property AnimationType As AnimationType
        Public Property Cursor As Cursor
        Public Property DefaultAnimation As Animation

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub

        ''' <summary>
        ''' Empty in this stub, so no decoration is kept or drawn for the control; Bunifu's
        ''' transition uses it to decorate the control while it animates.
        ''' </summary>
        Public Sub SetDecoration(ByVal control As Control, ByVal decoration As DecorationType)
        End Sub

        ''' <summary>Shows the control at once; returns when it is shown.</summary>
        Public Sub ShowSync(ByVal control As Control, Optional ByVal parallel As Boolean = False, Optional ByVal animation As Animation = Nothing)
            ' No animation is played in this stub, and the parallel and animation arguments are
            ' ignored; Bunifu's transition animates the control into view before ShowSync returns.
            control.Visible = True
            control.BringToFront()
            control.Update()
        End Sub
    End Class

End Namespace

Namespace Bunifu.Framework.UI

    ''' <summary>Lets the user drag TargetControl's form by pressing the mouse on TargetControl.</summary>
    Public Class BunifuDragControl
        Inherits Component

        Private _target As Control
        Private _start As Point
        Private _dragging As Boolean
        Public Property Fixed As Boolean = True
        Public Property Horizontal As Boolean = True
        Public Property Vertical As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf Down
                    RemoveHandler _target.MouseMove, AddressOf Move
                    RemoveHandler _target.MouseUp, AddressOf Up
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.MouseDown, AddressOf Down
                    AddHandler _target.MouseMove, AddressOf Move
                    AddHandler _target.MouseUp, AddressOf Up
                End If
            End Set
        End Property

        Private Sub Down(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            _dragging = True
            _start = Control.MousePosition
        End Sub

        Private Sub Move(sender As Object, e As MouseEventArgs)
            If Not _dragging Then Return
            Dim form = If(TryCast(_target, Form), _target.FindForm())
            Dim now = Control.MousePosition
            form.Location = New Point(form.Left + If(Horizontal, now.X - _start.X, 0), form.Top + If(Vertical, now.Y - _start.Y, 0))
            _start = now
        End Sub

        Private Sub Up(sender As Object, e As MouseEventArgs)
            _dragging = False
        End Sub
    End Class

End Namespace
