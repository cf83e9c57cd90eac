Imports System.Net
Public Class WebClientWithAwesomeTimeouts
    Inherits WebClient
    ''' <summary>
    ''' Milliseconds, copied onto every request when not zero. It stays zero unless set before the call.
    ''' </summary>
    Public Timeout As Integer

    Protected Overrides Function GetWebRequest(ByVal address As Uri) As WebRequest
        Dim result As WebRequest = MyBase.GetWebRequest(address)
        If Timeout <> 0 Then result.Timeout = Timeout
        Return result
    End Function

End Class
