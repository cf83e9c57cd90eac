' Stand-in for RedCorona.Net's HTTP server (not available here): System.Net.HttpListener on 127.0.0.1 passing each request to its handlers.
Imports System.Net

Namespace RedCorona.Net

    ''' <summary>A request handler: returns True when it has answered the request.</summary>
    Public Interface IHttpHandler
        Function Process(ByVal server As HttpServer, ByVal request As HttpListenerRequest, ByVal response As HttpListenerResponse) As Boolean
    End Interface

    ''' <summary>Listens on http://127.0.0.1:port/ from construction until Close.</summary>
    Public Class Server
        Friend ReadOnly Listener As New HttpListener()
        Public ReadOnly Property Port As Integer

        Public Sub New(ByVal port As Integer)
            Me.Port = port
            Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            Listener.Start()
        End Sub

        Public Sub Close()
            Listener.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Serves the server's requests on a background thread: each goes to the handlers in order until
    ''' one answers; a request no handler answers gets 404.
    ''' </summary>
    Public Class HttpServer
        Public ReadOnly Property Server As Server
        Public ReadOnly Property Handlers As New List(Of IHttpHandler)

        Public Sub New(ByVal server As Server)
            Me.Server = server
            Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True, .Name = "HttpServer " & server.Port}
            t.Start()
        End Sub

        Private Sub Serve()
            While Server.Listener.IsListening
                Dim context As HttpListenerContext
                Try
                    context = Server.Listener.GetContext()
                Catch
                    Continue While
                End Try
                Try
                    Dim answered = False
                    For Each h In Handlers.ToArray()
                        If h.Process(Me, context.Request, context.Response) Then answered = True : Exit For
                    Next
                    If Not answered Then context.Response.StatusCode = 404
                Catch ex As Exception
                    context.Response.StatusCode = 500
                Finally
                    context.Response.Close()
                End Try
            End While
        End Sub
    End Class

End Namespace
