''' <summary>
''' The handler of the local HTTP link on port 8200 (Startup: RegLocalStart, btnLocalhostStart). Nothing
''' in the program says more of what the link serves, so it answers every request with the program's
''' name, version and build as JSON, which tells a caller on this machine that the link is up.
''' </summary>
Public Class MyHandler
    Implements RedCorona.Net.IHttpHandler

    Public Function Process(ByVal server As RedCorona.Net.HttpServer, ByVal request As System.Net.HttpListenerRequest, ByVal response As System.Net.HttpListenerResponse) As Boolean Implements RedCorona.Net.IHttpHandler.Process
        Dim body = Text.Encoding.UTF8.GetBytes(Newtonsoft.Json.JsonConvert.SerializeObject(New With {.Status = "OK", .Product = _ProductName, .Version = _verson, .Build = _Build}))
        response.ContentType = "application/json; charset=utf-8"
        response.ContentLength64 = body.Length
        response.OutputStream.Write(body, 0, body.Length)
        Return True
    End Function
End Class
