''' <summary>
''' Holds one shared routine, taking two strings, callable without creating an instance.
''' </summary>
Public Class BackGroundTask

    Public Shared Sub SendSMS(ByVal Mobile As String, ByVal MSG As String)

    End Sub

End Class
