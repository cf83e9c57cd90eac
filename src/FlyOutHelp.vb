''' <summary>The text GlobalModule.FlyHelp shows in its beak panel.</summary>
Public Class FlyOutHelp

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
