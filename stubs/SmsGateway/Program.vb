' Stand-in for the outside SMS gateway that Company.SMSURL names: a local HTTP server. The URL template
' http://127.0.0.1:PORT/send?mobile=<MOBNO>&msg=<MSG> reaches it; each message is added to a file as one JSON
' line {time, mobile, text} and answered with a JSON text that holds "success" (the Company.SMSResponse to set).
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.Json

Module Program
    Private ReadOnly Gate As New Object
    Private _count As Integer
    Private ReadOnly Plain As New JsonSerializerOptions With {.Encoder = Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping}

    ''' <summary>SmsGateway PORT LOGFILE</summary>
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SmsGateway PORT LOGFILE")
            Return 2
        End If
        Dim logFile = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Path.GetDirectoryName(logFile))
        If File.Exists(logFile) Then _count = File.ReadAllLines(logFile).Length
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in on 127.0.0.1:" & args(0) & ", messages kept in " & logFile)
        While True
            Dim context = listener.GetContext()
            Try
                Answer(context, logFile)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        End While
        Return 0
    End Function

    Private Sub Answer(context As HttpListenerContext, logFile As String)
        Dim request = context.Request
        Dim query = request.Url.Query.TrimStart("?"c)
        If request.HttpMethod = "POST" AndAlso request.HasEntityBody Then
            Using reader As New StreamReader(request.InputStream, request.ContentEncoding)
                query = reader.ReadToEnd()
            End Using
        End If
        Dim status As Integer
        Dim body As String
        Dim mobile = Field(query, "mobile")
        Dim text = Field(query, "msg")
        If request.Url.AbsolutePath.TrimEnd("/"c) <> "/send" Then
            status = 404
            body = JsonSerializer.Serialize(New With {.status = "error", .message = "unknown path " & request.Url.AbsolutePath})
        ElseIf String.IsNullOrWhiteSpace(mobile) OrElse text Is Nothing Then
            status = 400
            body = JsonSerializer.Serialize(New With {.status = "error", .message = "mobile and msg are required"})
        Else
            Dim id As Integer
            SyncLock Gate
                _count += 1
                id = _count
                File.AppendAllText(logFile, JsonSerializer.Serialize(New With {.id = id, .time = Date.Now.ToString("s"), .mobile = mobile.Trim(), .text = text}, Plain) & Environment.NewLine)
            End SyncLock
            Console.WriteLine("SMS " & id & " to " & mobile)
            status = 200
            body = JsonSerializer.Serialize(New With {.status = "success", .id = id, .mobile = mobile.Trim()})
        End If
        Dim bytes = Encoding.UTF8.GetBytes(body)
        context.Response.StatusCode = status
        context.Response.ContentType = "application/json; charset=utf-8"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' A query field, decoded. Some callers put the message text into the URL without encoding it, so "msg"
    ''' runs up to the next "&amp;mobile=" or to the end, whatever "&amp;" it holds.
    ''' </summary>
    Private Function Field(query As String, name As String) As String
        Dim start As Integer = 0
        If Not query.StartsWith(name & "=", StringComparison.OrdinalIgnoreCase) Then
            start = query.IndexOf("&" & name & "=", StringComparison.OrdinalIgnoreCase)
            If start < 0 Then Return Nothing
            start += 1
        End If
        start += name.Length + 1
        Dim stopAt As Integer
        If name = "msg" Then
            stopAt = query.IndexOf("&mobile=", start, StringComparison.OrdinalIgnoreCase)
        Else
            stopAt = query.IndexOf("&"c, start)
        End If
        If stopAt < 0 Then stopAt = query.Length
        Return WebUtility.UrlDecode(query.Substring(start, stopAt - start))
    End Function
End Module
