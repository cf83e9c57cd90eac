' Stand-in for AForge.Video and AForge.Video.DirectShow (not available here): one camera that raises generated frames.
Imports System.Threading

Namespace AForge.Video

    Public Delegate Sub NewFrameEventHandler(ByVal sender As Object, ByVal eventArgs As NewFrameEventArgs)

    Public Class NewFrameEventArgs
        Inherits EventArgs
        Public ReadOnly Property Frame As Bitmap

        Public Sub New(ByVal frame As Bitmap)
            Me.Frame = frame
        End Sub
    End Class

End Namespace

Namespace AForge.Video.DirectShow

    Public Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11D0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String

        Public Sub New(ByVal name As String, ByVal moniker As String)
            Me.Name = name
            MonikerString = moniker
        End Sub
    End Class

    ''' <summary>The devices of a category: the one generated camera for video input, none otherwise.</summary>
    Public Class FilterInfoCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of FilterInfo)

        Public Sub New(ByVal category As Guid)
            MyBase.New(If(category = FilterCategory.VideoInputDevice, {New FilterInfo("Generated camera", VideoCaptureDevice.GeneratedMoniker)}, New FilterInfo() {}))
        End Sub
    End Class

    Public Class VideoCapabilities
        Public ReadOnly Property FrameSize As Size
        Public ReadOnly Property AverageFrameRate As Integer
        Public ReadOnly Property MaximumFrameRate As Integer

        Public Sub New(ByVal size As Size, ByVal rate As Integer)
            FrameSize = size
            AverageFrameRate = rate
            MaximumFrameRate = rate
        End Sub
    End Class

    ''' <summary>
    ''' The generated camera: once started, a timer draws a frame of VideoResolution's size at its
    ''' frame rate (a moving bar and the time) and raises NewFrame on a pool thread, as a real device
    ''' raises it off the UI thread. Each frame is a new Bitmap that the handler may dispose.
    ''' </summary>
    Public Class VideoCaptureDevice
        Friend Const GeneratedMoniker As String = "@device:generated:camera0"
        Private _timer As Timer
        Private _count As Integer
        Public Event NewFrame As AForge.Video.NewFrameEventHandler
        Public ReadOnly Property Source As String
        Public ReadOnly Property VideoCapabilities As VideoCapabilities() = {New VideoCapabilities(New Size(320, 240), 10), New VideoCapabilities(New Size(640, 480), 10)}
        Public Property VideoResolution As VideoCapabilities

        Public Sub New(ByVal deviceMoniker As String)
            If deviceMoniker <> GeneratedMoniker Then Throw New ArgumentException("No such video device: " & deviceMoniker)
            Source = deviceMoniker
        End Sub

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return _timer IsNot Nothing
            End Get
        End Property

        Public Sub Start()
            If IsRunning Then Return
            Dim caps = If(VideoResolution, VideoCapabilities(0))
            _timer = New Timer(AddressOf Tick, caps, 0, 1000 \ caps.AverageFrameRate)
        End Sub

        Public Sub [Stop]()
            Dim t = Interlocked.Exchange(_timer, Nothing)
            If t IsNot Nothing Then t.Dispose()
        End Sub

        Private Sub Tick(ByVal state As Object)
            Dim size = DirectCast(state, VideoCapabilities).FrameSize
            Dim frame As New Bitmap(size.Width, size.Height)
            _count += 1
            Using g = Graphics.FromImage(frame)
                g.Clear(Color.DimGray)
                g.FillRectangle(Brushes.SteelBlue, _count * 8 Mod size.Width, 0, size.Width \ 8, size.Height)
                g.DrawString(Now.ToString("HH:mm:ss.f"), SystemFonts.DefaultFont, Brushes.White, 4, 4)
            End Using
            RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(frame))
        End Sub
    End Class

End Namespace
