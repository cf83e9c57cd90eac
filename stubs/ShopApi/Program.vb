' Stand-in for the cloud shop ("FruitVeg") API that the registry value regFruitUrl names: a local HTTP server
' with the paths AplUpdate, FrmLogingFruitVeg, FrmPurchase_Order, FrmPurchaseOrderFruitApi, Orderlist and
' Startup call. It keeps all it is sent in memory and in a JSON file, and answers from that. The shop's own side
' (the owner's categories, units and items, the customers' online orders) is entered with POST /admin/NAME, and
' item pictures are files in the ItemImages folder beside the JSON file.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.Json
Imports System.Text.Json.Nodes

Module Program
    Private ReadOnly Lists As String() = {"categories", "units", "items", "orders", "orderdetails", "orderstatus", "inventory", "todaysales", "salesinvoices", "purchaseorders"}
    ' The id field each shop-side list numbers by itself when a record comes without one.
    Private ReadOnly IdField As New Dictionary(Of String, String) From {{"categories", "category_id"}, {"units", "unit_id"}, {"items", "item_id"}, {"orders", "order_id"}, {"orderdetails", "orderdetail_id"}, {"orderstatus", "status_id"}}
    Private ReadOnly Pretty As New JsonSerializerOptions With {.WriteIndented = True, .Encoder = System.Text.Encodings.Web.JavaScriptEncoder.UnsafeRelaxedJsonEscaping}
    Private State As JsonObject
    Private StateFile, Email, Password, CompanyName As String
    ' The one counter account this stand-in serves.
    Private Const CompanyId As Integer = 1, StoreId As Integer = 1, CounterId As Integer = 1

    ''' <summary>ShopApi PORT STATEFILE EMAIL PASSWORD [COMPANYNAME]</summary>
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: ShopApi PORT STATEFILE EMAIL PASSWORD [COMPANYNAME]")
            Return 2
        End If
        StateFile = Path.GetFullPath(args(1))
        Email = args(2)
        Password = args(3)
        CompanyName = If(args.Length > 4, args(4), "Shop")
        State = If(File.Exists(StateFile), JsonNode.Parse(File.ReadAllText(StateFile)).AsObject(), New JsonObject())
        For Each name In Lists
            If State(name) Is Nothing Then State(name) = New JsonArray()
        Next
        Directory.CreateDirectory(Path.GetDirectoryName(StateFile))
        Save()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Shop API stand-in on 127.0.0.1:" & args(0) & ", data kept in " & StateFile)
        While True
            Dim context = listener.GetContext()
            Dim status = 200
            Dim reply As String
            If context.Request.Url.AbsolutePath.StartsWith("/ItemImages/", StringComparison.OrdinalIgnoreCase) Then
                SendImage(context)
                Continue While
            End If
            Try
                reply = Handle(context.Request, status)
            Catch ex As Exception
                status = 400
                reply = Result(False, ex.Message)
            End Try
            Console.WriteLine(context.Request.HttpMethod & " " & context.Request.Url.PathAndQuery & " -> " & status)
            Dim bytes = Encoding.UTF8.GetBytes(reply)
            context.Response.StatusCode = status
            context.Response.ContentType = "application/json; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
        Return 0
    End Function

    Private Function Handle(request As HttpListenerRequest, ByRef status As Integer) As String
        Dim q = request.QueryString
        Dim path = request.Url.AbsolutePath.TrimEnd("/"c).ToLowerInvariant()
        Dim body As JsonNode = Nothing
        If request.HasEntityBody Then
            Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
                body = JsonNode.Parse(reader.ReadToEnd())
            End Using
        End If
        Select Case path
            Case "/counterlogin"
                Dim ok = q("email") = Email AndAlso q("password") = Password
                Dim answer = New JsonObject From {{"Login", If(ok, "true", "false")}}
                If ok Then
                    answer("companyname") = CompanyName
                    answer("storename") = CompanyName
                    answer("company_id") = CompanyId
                    answer("store_id") = StoreId
                    answer("counter_id") = CounterId
                    answer("countername") = "Counter " & CounterId
                    answer("email") = Email
                End If
                Return New JsonArray(answer).ToJsonString()
            Case "/viewallcategory" : Return OfCompany("categories", q("company_id")).ToJsonString()
            Case "/companybaseunit" : Return OfCompany("units", q("company_id")).ToJsonString()
            Case "/viewcompanyitems" : Return New JsonObject From {{"Items", OfCompany("items", q("company_id"))}}.ToJsonString()
            Case "/itemwithprice"
                Dim prices As New JsonArray()
                For Each item In OfCompany("items", q("company_id"))
                    prices.Add(New JsonObject From {{"item_id", Copy(item("item_id"))}, {"itemname", Copy(item("itemname"))}, {"longname", Copy(item("itemname"))},
                               {"itemimage", Copy(item("itemimage"))}, {"itemprice", Copy(item("itemprice"))}, {"itemcode", Copy(item("itemcode"))}, {"baseunit", Copy(item("baseunit"))}})
                Next
                Return prices.ToJsonString()
            Case "/counterinventory", "/countertodaysale"
                If Not IsOurs(body, "company_id") Then Return Result(False, "Unknown company")
                body("received") = Date.Now.ToString("s")
                Dim list = If(path = "/counterinventory", "inventory", "todaysales")
                State(list).AsArray().Add(body)
                Dim count = If(body("items") Is Nothing, 0, body("items").AsArray().Count)
                If list = "inventory" Then SetStock(body("items"))
                Save()
                Return Result(True, count & " items received")
            Case "/salesinvoice"
                If Not IsOurs(body, "company_code") Then Return Result(False, "Unknown company")
                Replace("salesinvoices", body, "invoice_id")
                Return Result(True, "Invoice " & Str(body("invoice_id")) & " saved")
            Case "/purchaseorder"
                If Not IsOurs(body, "company_id") Then Return Result(False, "Unknown company")
                If Str(body("order_id")) = "" Then Return Result(False, "order_id is required")
                Replace("purchaseorders", body, "order_id")
                Return Result(True, "Purchase order " & Str(body("order_id")) & " saved")
            Case "/getpurchaseorder"
                Dim order = State("purchaseorders").AsArray().LastOrDefault(Function(o) Str(o("company_id")) = q("company_id") AndAlso Str(o("order_id")) = q("order_id"))
                If order Is Nothing Then Return New JsonObject From {{"status", "false"}, {"message", "Order not found"}, {"items", New JsonArray()}}.ToJsonString()
                Dim items As New JsonArray()
                For Each line In If(order("items")?.AsArray(), New JsonArray())
                    items.Add(New JsonObject From {{"itemcode", Copy(line("itemcode"))}, {"itemcurrentstock", Whole(line("itemcurrentstock"))}, {"itemunit", Copy(line("itemunit"))}})
                Next
                Return New JsonObject From {{"status", "true"}, {"counter_id", Whole(order("counter_id"))}, {"order_id", Str(order("order_id"))}, {"supplier_id", Whole(order("supplier_id"))},
                    {"purchasedate", Str(order("purchasedate"))}, {"totalinvoice", Whole(order("totalinvoice"))}, {"message", "Order found"}, {"items", items}}.ToJsonString()
            Case "/orderlist" : Return OfCompany("orders", q("company_id")).ToJsonString()
            Case "/orderdetaillist"
                Return New JsonArray(State("orderdetails").AsArray().Where(Function(d) Str(d("order_id")) = q("order_id")).Select(Function(d) d.DeepClone()).ToArray()).ToJsonString()
            Case "/updatebalancestatus", "/updateorderstatus"
                Dim order = State("orders").AsArray().FirstOrDefault(Function(o) Str(o("order_id")) = q("order_id"))
                If order Is Nothing Then Return "Order " & q("order_id") & " not found"
                If path = "/updatebalancestatus" Then
                    order("billingstatus") = CInt(Val(q("billingstatus")))
                Else
                    order("orderstatus") = q("orderstatus")
                End If
                Save()
                Return If(path = "/updatebalancestatus", "Order " & q("order_id") & " billing status " & q("billingstatus"), "Order " & q("order_id") & " status " & q("orderstatus"))
            Case "/orderstatuslist" : Return OfCompany("orderstatus", q("company_id")).ToJsonString()
            Case "/admin/state" : Return State.ToJsonString(Pretty)
        End Select
        Dim name = path.Substring(path.LastIndexOf("/"c) + 1)
        If path.StartsWith("/admin/") AndAlso IdField.ContainsKey(name) AndAlso request.HttpMethod = "POST" AndAlso body IsNot Nothing Then
            Dim added = 0
            For Each record In If(TypeOf body Is JsonArray, body.AsArray().Select(Function(r) r.DeepClone()).ToList(), New List(Of JsonNode) From {body})
                Dim list = State(name).AsArray()
                If record(IdField(name)) Is Nothing Then record(IdField(name)) = list.Select(Function(r) CInt(Val(Str(r(IdField(name)))))).DefaultIfEmpty(0).Max() + 1
                If record("company_id") Is Nothing AndAlso name <> "orderdetails" Then record("company_id") = CompanyId
                list.Add(record)
                added += 1
            Next
            Save()
            Return Result(True, added & " " & name & " added")
        End If
        status = 404
        Return Result(False, "No such path: " & request.HttpMethod & " " & path)
    End Function

    ''' <summary>GET /ItemImages/NAME: the item picture NAME from the ItemImages folder beside STATEFILE.</summary>
    Private Sub SendImage(context As HttpListenerContext)
        Dim name = Path.GetFileName(WebUtility.UrlDecode(context.Request.Url.AbsolutePath.Substring("/ItemImages/".Length)))
        Dim file = Path.Combine(Path.GetDirectoryName(StateFile), "ItemImages", name)
        If name <> "" AndAlso IO.File.Exists(file) Then
            Dim bytes = IO.File.ReadAllBytes(file)
            context.Response.ContentType = "application/octet-stream"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        Else
            context.Response.StatusCode = 404
        End If
        Console.WriteLine("GET " & context.Request.Url.AbsolutePath & " -> " & context.Response.StatusCode)
        context.Response.Close()
    End Sub

    Private Function Result(ok As Boolean, message As String) As String
        Return New JsonObject From {{"Status", If(ok, "true", "false")}, {"message", message}}.ToJsonString()
    End Function

    Private Function OfCompany(list As String, companyId As String) As JsonArray
        Return New JsonArray(State(list).AsArray().Where(Function(r) Str(r("company_id")) = companyId).Select(Function(r) r.DeepClone()).ToArray())
    End Function

    ''' <summary>True when the upload names this stand-in's company.</summary>
    Private Function IsOurs(body As JsonNode, field As String) As Boolean
        Return body IsNot Nothing AndAlso Str(body(field)) = CompanyId.ToString()
    End Function

    ''' <summary>Keeps the upload in place of an earlier one with the same key.</summary>
    Private Sub Replace(list As String, body As JsonNode, key As String)
        body("received") = Date.Now.ToString("s")
        Dim rows = State(list).AsArray()
        Dim old = rows.FirstOrDefault(Function(r) Str(r(key)) = Str(body(key)))
        If old IsNot Nothing Then rows.Remove(old)
        rows.Add(body)
        Save()
    End Sub

    ''' <summary>The counter's uploaded stock becomes the shop items' stock, matched on itemcode.</summary>
    Private Sub SetStock(lines As JsonNode)
        If lines Is Nothing Then Return
        For Each line In lines.AsArray()
            For Each item In State("items").AsArray().Where(Function(i) Str(i("itemcode")) <> "" AndAlso Str(i("itemcode")) = Str(line("itemcode")))
                item("stock") = Whole(line("itemcurrentstock"))
            Next
        Next
    End Sub

    Private Function Str(node As JsonNode) As String
        If node Is Nothing Then Return ""
        Return If(node.GetValueKind() = JsonValueKind.String, node.GetValue(Of String)(), node.ToJsonString())
    End Function

    ''' <summary>A number sent as text or as a fraction, as the whole number the counter's classes read.</summary>
    Private Function Whole(node As JsonNode) As Integer
        Dim value As Double
        Double.TryParse(Str(node), NumberStyles.Float, CultureInfo.InvariantCulture, value)
        Return CInt(Math.Round(value))
    End Function

    Private Function Copy(node As JsonNode) As JsonNode
        Return node?.DeepClone()
    End Function

    Private Sub Save()
        File.WriteAllText(StateFile & ".tmp", State.ToJsonString(Pretty))
        File.Move(StateFile & ".tmp", StateFile, True)
    End Sub
End Module
