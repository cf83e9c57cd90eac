''' <summary>
''' Placeholder shown in the main window's panel while a company is being chosen.
''' </summary>
Public Class StartupChild
End Class
