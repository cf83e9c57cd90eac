''' <summary>
''' Carries two integer settings that each start at 1.
''' </summary>
Public Class Login_Json
    Public Property Expenses As Integer = 1
    Public Property Receipt As Integer = 1
End Class
