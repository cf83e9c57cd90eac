' Stand-in for the Recharge Grid top-up link (a sign-in and billing service) that Startup and frmMain reach at
' ws://{regURL}/wsclient: a plain local WebSocket server. It answers "PING,user" with "PONG" and a LOGIN with a
' LOGIN_RESPONSE (LOGIN_SUCCESS only for the user and API key given on its command line), keeps the counter's
' RECHARGE_RESPONSE messages in its log, and refuses every other request: it bills and tops up nothing.
Imports System.IO
Imports System.Net
Imports System.Net.WebSockets
Imports System.Text
Imports System.Text.Json.Nodes
Imports System.Threading

Module Program
    Private LogFile, User, ApiKey As String
    Private ReadOnly Gate As New Object
    Private _requests As Integer

    ''' <summary>RechargeGrid PORT LOGFILE USER APIKEY</summary>
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: RechargeGrid PORT LOGFILE USER APIKEY")
            Return 2
        End If
        LogFile = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Path.GetDirectoryName(LogFile))
        User = args(2)
        ApiKey = args(3)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Recharge Grid stand-in on ws://127.0.0.1:" & args(0) & "/wsclient, log in " & LogFile)
        While True
            Dim context = listener.GetContext()
            If context.Request.IsWebSocketRequest AndAlso context.Request.Url.AbsolutePath.TrimEnd("/"c) = "/wsclient" Then
                Dim unused = Serve(context)
            Else
                context.Response.StatusCode = 400
                context.Response.Close()
            End If
        End While
        Return 0
    End Function

    Private Async Function Serve(context As HttpListenerContext) As Task
        Dim socket As WebSocket = Nothing
        Try
            Dim subProtocol = context.Request.Headers("Sec-WebSocket-Protocol")
            socket = (Await context.AcceptWebSocketAsync(If(String.IsNullOrEmpty(subProtocol), Nothing, subProtocol.Split(","c)(0).Trim()))).WebSocket
            Log("open", context.Request.RemoteEndPoint.ToString())
            Dim signedIn As String = Nothing
            Dim buffer(65535) As Byte
            While socket.State = WebSocketState.Open
                Dim received As New MemoryStream()
                Dim result As WebSocketReceiveResult
                Do
                    result = Await socket.ReceiveAsync(New ArraySegment(Of Byte)(buffer), CancellationToken.None)
                    received.Write(buffer, 0, result.Count)
                Loop Until result.EndOfMessage
                If result.MessageType = WebSocketMessageType.Close Then
                    Await socket.CloseAsync(WebSocketCloseStatus.NormalClosure, "", CancellationToken.None)
                    Exit While
                End If
                Dim text = Encoding.UTF8.GetString(received.ToArray())
                Log("in", text)
                For Each answer In Answers(text, signedIn)
                    Log("out", answer)
                    Await socket.SendAsync(New ArraySegment(Of Byte)(Encoding.UTF8.GetBytes(answer)), WebSocketMessageType.Text, True, CancellationToken.None)
                Next
            End While
        Catch ex As Exception
            Log("error", ex.Message)
        Finally
            Log("closed", "")
            socket?.Dispose()
        End Try
    End Function

    ''' <summary>The replies to one message from the counter, in the shapes Startup.RgOffline_MessageReceived reads.</summary>
    Private Function Answers(text As String, ByRef signedIn As String) As List(Of String)
        Dim replies As New List(Of String)
        If text.StartsWith("PING", StringComparison.OrdinalIgnoreCase) Then
            replies.Add("PONG")
            Return replies
        End If
        Dim parsed As JsonNode
        Try
            parsed = JsonNode.Parse(text)
        Catch ex As Exception
            replies.Add(Reply("", "", "BAD_REQUEST", "FAILED", "Not JSON", "", "ERROR"))
            Return replies
        End Try
        For Each request In If(TypeOf parsed Is JsonArray, parsed.AsArray().ToList(), New List(Of JsonNode) From {parsed})
            Dim type = Field(request, "type").ToUpperInvariant()
            Dim reqId = Field(request, "reqid")
            Select Case type
                Case "LOGIN"
                    Dim parts = Field(request, "errormsg").Split(","c)
                    Dim ok = parts.Length = 2 AndAlso parts(0).Trim() = User AndAlso parts(1).Trim() = ApiKey
                    signedIn = If(ok, parts(0).Trim(), Nothing)
                    SyncLock Gate
                        _requests += 1
                        If reqId = "" Then reqId = _requests.ToString()
                    End SyncLock
                    replies.Add(Reply(parts(0).Trim(), "RechargeGrid", If(ok, "LOGIN_SUCCESS", "LOGIN_FAILED"), If(ok, "SUCCESS", "FAILED"), If(ok, "Signed in", "Wrong user or API key"), reqId, "LOGIN_RESPONSE"))
                Case "RECHARGE_RESPONSE"
                    ' The counter's answer to a request; it is kept in the log and needs no reply.
                Case Else
                    replies.Add(Reply(Field(request, "from"), "RechargeGrid", "REFUSED", "FAILED", If(signedIn Is Nothing, "Not signed in", "This stand-in makes no paid transactions"), reqId, If(type = "", "ERROR", type & "_RESPONSE")))
            End Select
        Next
        Return replies
    End Function

    Private Function Reply([to] As String, from As String, errormsg As String, status As String, message As String, reqid As String, type As String) As String
        Return New JsonObject From {{"to", [to]}, {"from", from}, {"errormsg", errormsg}, {"status", status}, {"message", message}, {"reqid", reqid}, {"type", type}}.ToJsonString()
    End Function

    Private Function Field(node As JsonNode, name As String) As String
        Dim value = node?(name)
        If value Is Nothing Then Return ""
        Return If(value.GetValueKind() = Text.Json.JsonValueKind.String, value.GetValue(Of String)(), value.ToJsonString())
    End Function

    Private Sub Log(direction As String, text As String)
        SyncLock Gate
            File.AppendAllText(LogFile, Date.Now.ToString("s") & vbTab & direction & vbTab & text.Replace(vbCr, " ").Replace(vbLf, " ") & Environment.NewLine)
        End SyncLock
    End Sub
End Module
