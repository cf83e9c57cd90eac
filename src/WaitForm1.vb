''' <summary>
''' The wait window GlobalModule.WaitStart shows through SplashScreenManager until WaitStop.
''' </summary>
Public Class WaitForm1

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        ProgressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        ProgressPanel1.Description = description
    End Sub
End Class
