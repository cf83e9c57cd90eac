' Stand-in for the outside image-recognition service that frmPOSMain posts camera pictures to (FrmImagePermission's
' settings regImageTxtTraning and regImagetxtAutoDetected): a local HTTP server. POST /train with the multipart fields
' file, product_name and client_name keeps the picture under that product; POST /detect with a file answers
' {"success":true,"data":PRODUCT} for the kept picture it looks most like (8x8 grey thumbnails, mean difference
' under a limit), else success false. Each picture and request is kept in DIR (pictures/, requests.jsonl).
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.Json.Nodes
Imports StbImageSharp

Module Program
    Private Const Limit As Double = 24
    Private Folder As String
    Private ReadOnly Known As New List(Of (Product As String, Thumb As Double()))

    ''' <summary>ImageRecognition PORT DIR</summary>
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: ImageRecognition PORT DIR")
            Return 2
        End If
        Folder = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Path.Combine(Folder, "pictures"))
        For Each file In Directory.GetFiles(Path.Combine(Folder, "pictures"), "*", SearchOption.AllDirectories)
            Dim thumb = Thumbnail(IO.File.ReadAllBytes(file))
            If thumb IsNot Nothing Then Known.Add((Path.GetFileName(Path.GetDirectoryName(file)), thumb))
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Image recognition stand-in on 127.0.0.1:" & args(0) & " (/train, /detect), kept in " & Folder)
        While True
            Dim context = listener.GetContext()
            Dim answer As JsonObject
            Try
                answer = Handle(context.Request)
            Catch ex As Exception
                answer = Reply(False, ex.Message)
            End Try
            Console.WriteLine(context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath & " -> " & answer.ToJsonString())
            Dim bytes = Encoding.UTF8.GetBytes(answer.ToJsonString())
            context.Response.ContentType = "application/json"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
        Return 0
    End Function

    Private Function Handle(request As HttpListenerRequest) As JsonObject
        Dim body As New MemoryStream()
        request.InputStream.CopyTo(body)
        Dim fields = Multipart(body.ToArray())
        If Not fields.ContainsKey("file") Then Return Reply(False, "No file")
        Dim thumb = Thumbnail(fields("file"))
        If thumb Is Nothing Then Return Reply(False, "Not a picture")
        Dim product = If(fields.ContainsKey("product_name"), Encoding.UTF8.GetString(fields("product_name")).Trim(), "")
        Dim client = If(fields.ContainsKey("client_name"), Encoding.UTF8.GetString(fields("client_name")).Trim(), "")
        Dim answer As JsonObject
        If request.Url.AbsolutePath.TrimEnd("/"c).EndsWith("/train", StringComparison.OrdinalIgnoreCase) Then
            If product = "" Then Return Reply(False, "No product_name")
            Dim dir = Path.Combine(Folder, "pictures", Safe(client), Safe(product))
            Directory.CreateDirectory(dir)
            File.WriteAllBytes(Path.Combine(dir, Date.Now.ToString("yyyyMMddHHmmssfff") & ".jpg"), fields("file"))
            Known.Add((Safe(product), thumb))
            answer = Reply(True, product)
        Else
            Dim best = Known.Select(Function(k) (k.Product, Diff:=Enumerable.Range(0, 64).Average(Function(i) Math.Abs(k.Thumb(i) - thumb(i))))).OrderBy(Function(k) k.Diff).FirstOrDefault()
            answer = If(best.Product IsNot Nothing AndAlso best.Diff < Limit, Reply(True, best.Product), Reply(False, "Not recognised"))
        End If
        File.AppendAllText(Path.Combine(Folder, "requests.jsonl"), New JsonObject From {{"time", Date.Now.ToString("s")}, {"path", request.Url.AbsolutePath},
            {"product_name", product}, {"client_name", client}, {"bytes", fields("file").Length}, {"answer", answer.DeepClone()}}.ToJsonString() & Environment.NewLine)
        Return answer
    End Function

    Private Function Reply(ok As Boolean, data As String) As JsonObject
        Return New JsonObject From {{"success", ok}, {"data", data}}
    End Function

    Private Function Safe(name As String) As String
        For Each c In Path.GetInvalidFileNameChars()
            name = name.Replace(c, "_"c)
        Next
        Return If(name = "", "_", name)
    End Function

    ''' <summary>The mean grey of each cell of an 8x8 grid over the picture, or Nothing when it doesn't decode.</summary>
    Private Function Thumbnail(bytes As Byte()) As Double()
        Dim picture As ImageResult
        Try
            picture = ImageResult.FromMemory(bytes, ColorComponents.Grey)
        Catch ex As Exception
            Return Nothing
        End Try
        Dim sums(63) As Double, counts(63) As Integer
        For y = 0 To picture.Height - 1
            For x = 0 To picture.Width - 1
                Dim cell = (y * 8 \ picture.Height) * 8 + x * 8 \ picture.Width
                sums(cell) += picture.Data(y * picture.Width + x)
                counts(cell) += 1
            Next
        Next
        Return Enumerable.Range(0, 64).Select(Function(i) If(counts(i) = 0, 0, sums(i) / counts(i))).ToArray()
    End Function

    ''' <summary>The named parts of a multipart/form-data body; the delimiter is the body's first line.</summary>
    Private Function Multipart(body As Byte()) As Dictionary(Of String, Byte())
        Dim parts As New Dictionary(Of String, Byte())
        Dim lineEnd = IndexOf(body, Encoding.ASCII.GetBytes(vbCrLf), 0)
        If lineEnd <= 0 Then Return parts
        Dim delimiter = Encoding.ASCII.GetBytes(vbCrLf & Encoding.ASCII.GetString(body, 0, lineEnd))
        Dim start = lineEnd + 2
        While start < body.Length
            Dim headEnd = IndexOf(body, Encoding.ASCII.GetBytes(vbCrLf & vbCrLf), start)
            Dim finish = IndexOf(body, delimiter, start)
            If headEnd < 0 OrElse finish < 0 Then Exit While
            Dim head = Encoding.UTF8.GetString(body, start, headEnd - start)
            Dim name = Text.RegularExpressions.Regex.Match(head, "name=""([^""]*)""").Groups(1).Value
            If name <> "" Then parts(name) = body.Skip(headEnd + 4).Take(finish - headEnd - 4).ToArray()
            start = finish + delimiter.Length + 2
        End While
        Return parts
    End Function

    Private Function IndexOf(data As Byte(), pattern As Byte(), from As Integer) As Integer
        For i = from To data.Length - pattern.Length
            Dim j = 0
            While j < pattern.Length AndAlso data(i + j) = pattern(j)
                j += 1
            End While
            If j = pattern.Length Then Return i
        Next
        Return -1
    End Function
End Module
