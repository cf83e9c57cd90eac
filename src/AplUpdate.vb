' Pulls categories, measurement units, items and prices from a remote web API into the local
' database, and pushes stock and today's sales back to it. The API base URL, company id, counter
' id and company name come from getreg, and every pull builds its URL from them. Pulled JSON is
' deserialized with Json.NET and written row by row through LINQ to SQL data contexts. Each row
' gets its own SubmitChanges, and a context is replaced after a failed row so later rows can still
' be saved. Uploads read with plain SqlClient queries and post the rows as JSON. The
' purchase-order conversion also writes vendor balance ledger rows and inventory ledger rows.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

Public Class AplUpdate
    ''' <summary>
    ''' Sends a GET and returns the whole response body as text. On any failure it returns the
    ''' exception's type name instead, so a caller that deserializes the result gets a Json.NET
    ''' parse error rather than data, and that error lands in the caller's own Try.
    ''' </summary>
    Public Function GetApi(ByVal str As String) As String
        Try
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create(str), HttpWebRequest)
            ' The timeout is in milliseconds, so a request may wait up to 60 seconds.
            request.Timeout = 60000
            request.AllowAutoRedirect = True
            request.PreAuthenticate = True
            request.KeepAlive = False
            Dim resp = DirectCast(request.GetResponse(), HttpWebResponse)
            Dim dataStream = resp.GetResponseStream()
            GetApi = (New StreamReader(dataStream)).ReadToEnd()
        Catch ex As Exception
            GetApi = ex.GetType.ToString
        End Try
    End Function
    ''' <summary>
    ''' Opens a GET and hands back the live response stream for the caller to read, as with the item
    ''' images below. On any failure it returns Nothing. Callers copy from it inside a Try, so a
    ''' failed download ends up as a NullReferenceException in their empty Catch and the image is
    ''' left as it was.
    ''' </summary>
    Public Function GetApiImage(ByVal str As String) As Stream
        Try
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create(str), HttpWebRequest)
            request.Timeout = 60000
            request.AllowAutoRedirect = True
            request.PreAuthenticate = True
            request.KeepAlive = False
            Return (DirectCast(request.GetResponse(), HttpWebResponse)).GetResponseStream()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes the bytes as the request body and returns the response text. Exceptions are not
    ''' caught here; PostApI catches them.
    ''' </summary>
    Private Function SendRequest(ByVal uri As String, ByVal jsonDataBytes As Byte(), ByVal contentType As String, ByVal method As String) As String
        Dim response As String
        ' ServicePointManager settings are process-wide, so these two flags also hold for every
        ' later request in the program. With Expect100Continue off, the body goes out at once
        ' rather than after a 100 Continue reply.
        System.Net.ServicePointManager.UseNagleAlgorithm = False
        System.Net.ServicePointManager.Expect100Continue = False
        Dim request As WebRequest = WebRequest.Create(uri)
        ' ContentLength has to be set before GetRequestStream, because the body length is fixed
        ' once the stream is open.
        request.ContentLength = jsonDataBytes.Length
        request.ContentType = contentType
        request.Method = method
        Using requestStream = request.GetRequestStream()
            requestStream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            ' The body has to be complete before GetResponse sends the request, and closing the
            ' stream marks its end. The Using blocks then dispose the streams again, which has no
            ' further effect.
            requestStream.Close()
            Using responseStream = request.GetResponse().GetResponseStream()
                Using reader = New StreamReader(responseStream)
                    response = reader.ReadToEnd()
                End Using
            End Using
        End Using
        Return response
    End Function


    ''' <summary>
    ''' Declares no return type, so it returns Object. On success that is the response string; on
    ''' failure it is the caught exception object itself rather than text.
    ''' </summary>
    Public Function PostApI(ByVal url As String, ByVal msg As String)
        Dim result = ""
        Try
            ' The message is sent as UTF-8 bytes, with the content type set to match.
            Dim jsonDataBytes = Encoding.UTF8.GetBytes(msg)
            result = SendRequest(url, jsonDataBytes, "application/json", "POST")

        Catch ex As Exception
            PostApI = ex
            Exit Function
        End Try
        PostApI = result
    End Function

    ''' <summary>
    ''' Categories and units are matched by name. Existing rows are updated, and missing ones are
    ''' inserted. Each row is committed on its own, so a failing row is skipped without undoing
    ''' earlier ones or holding up later ones.
    ''' </summary>
    Public Function InsertUpdateCategoryandMeasure()
        Try
            ' The URL is the configured base plus /viewallcategory with the company id as a query
            ' parameter. If the download fails, GetApi's error text does not parse as JSON, so
            ' control goes to the log Catch below.
            Dim category As ViewCategory() = JsonConvert.DeserializeObject(Of ViewCategory())(GetApi(getreg(_ProductName, "regFruitUrl") + "/viewallcategory?company_id=" + getreg(_ProductName, "regFruitCompanyID")))
            ' An empty array skips the loop. A null result from a body of "null" throws on Length
            ' and is logged the same way.
            If category.Length > 0 Then
                Dim db As New DataClasses1DataContext
                For Each item In category
                    Dim _group As Tbl_ItemGroup
                    Try
                        ' Categories are matched on GroupName only, so two remote categories with
                        ' the same name both land on one local row.
                        _group = (From cust In db.Tbl_ItemGroups Where cust.GroupName = item.categoryname).FirstOrDefault
                        If _group IsNot Nothing Then
                            ' Re-reads the same row that FirstOrDefault found. GroupName is set to
                            ' the value it was matched by, so only CompanyCode actually changes.
                            _group = (From cust In db.Tbl_ItemGroups Where cust.GroupName = item.categoryname).ToList(0)
                            _group.GroupName = item.categoryname
                            _group.CompanyCode = _CompanyCode
                            ' Submitting inside the loop commits each category by itself, as the
                            ' summary above describes.
                            db.SubmitChanges()
                        Else
                            Dim newGroup As New Tbl_ItemGroup
                            newGroup.GroupName = item.categoryname
                            newGroup.CompanyCode = _CompanyCode
                            db.Tbl_ItemGroups.InsertOnSubmit(newGroup)
                            db.SubmitChanges()
                        End If

                    Catch ex As Exception
                        ' A new context drops the failed row's pending change, so later rows still save.
                        db = New DataClasses1DataContext
                    End Try

                Next

            End If

        Catch ex As Exception
            ' Appends to log.txt in the Setting folder under the startup path. AppendAllText
            ' creates the file but not the folder.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "====== INSERTUPDATE CATEGORY AND MEASURE FUNCTION ==== " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

        ' The unit download sits outside the Try above, so it runs even after a failed category
        ' sync. A download or parse failure here is not caught in this method and propagates to
        ' the caller.
        Dim measure As ViewMeasurement() = JsonConvert.DeserializeObject(Of ViewMeasurement())(GetApi(getreg(_ProductName, "regFruitUrl") + "/companybaseunit?company_id=" + getreg(_ProductName, "regFruitCompanyID")))
        If measure.Length > 0 Then
            Dim db As New DataClasses1DataContext
            For Each im In measure
                Dim _measure As Measurement
                Try
                    ' Units are matched on Name against base_unit. An existing match is rewritten
                    ' with the same text in Name and Value, and a new unit stores base_unit in
                    ' both.
                    _measure = (From cust In db.Measurements Where cust.Name = im.base_unit).FirstOrDefault
                    If _measure IsNot Nothing Then
                        _measure = (From cust In db.Measurements Where cust.Name = im.base_unit).ToList(0)
                        _measure.Name = im.base_unit
                        _measure.Value = im.base_unit
                        db.SubmitChanges()
                    Else
                        Dim newUnit As New Measurement
                        newUnit.Name = im.base_unit
                        newUnit.Value = im.base_unit
                        db.Measurements.InsertOnSubmit(newUnit)
                        db.SubmitChanges()
                    End If

                Catch ex As Exception
                    ' A new context drops the failed row's pending change, so later rows still save.
                    db = New DataClasses1DataContext
                End Try


            Next


        End If

    End Function
    ''' <summary>
    ''' Pulls every company item and updates local items whose SKU_Barcode equals the remote
    ''' itemcode. It inserts the rest, each with an opening inventory record. Returns 1 once the
    ''' loop finishes, even if single items failed. Returns 0 only when the download, the parse or
    ''' something outside the per-item Try throws, for example when Items is missing and comes back
    ''' null.
    ''' </summary>
    Public Function InsertUpdateItem()

        Try
            Dim jsonstring As String = GetApi(getreg(_ProductName, "regFruitUrl") + "/viewcompanyitems?company_id=" + getreg(_ProductName, "regFruitCompanyID"))

            Dim jsonData As ItemUpdate = JsonConvert.DeserializeObject(Of ItemUpdate)(jsonstring)
            If jsonData.Items.Length > 0 Then
                Dim db As New DataClasses1DataContext
                For Each itm In jsonData.Items
                    Try
                        Dim gtid = 0
                        Try
                            ' ToList()(0) throws when no group has this category name. The empty
                            ' Catch then leaves gtid at 0, so an item with an unknown category is
                            ' stored with Group 0. Running InsertUpdateCategoryandMeasure first
                            ' lets the names match.
                            Dim getgrp = (From cust In db.Tbl_ItemGroups Where cust.GroupName = itm.categoryname).ToList()(0)
                            If getgrp IsNot Nothing Then
                                gtid = getgrp.id
                            End If
                        Catch ex As Exception

                        End Try
                        ' Items are keyed on SKU_Barcode. The re-query on the next branch returns
                        ' the same row that FirstOrDefault found.
                        Dim _item = (From cust In db.linqItems Where cust.SKU_Barcode = itm.itemcode).FirstOrDefault
                        If _item IsNot Nothing Then


                            _item = (From cust In db.linqItems Where cust.SKU_Barcode = itm.itemcode).ToList()(0)
                            _item.Item_Name = itm.itemname
                            _item.GujaratiName = itm.gujaratiname
                            _item.Type = itm.type
                            Try
                                ' The HSN lookup and insert use their own fresh contexts, and db1
                                ' submits at once. A new HSN code is therefore saved even if the
                                ' item's own save fails later.
                                Dim GetHSN = (From i In (New DataClasses1DataContext).tblHSNs Where i.HSN_Code = Convert.ToString(itm.hsh_sac) Select i)
                                If GetHSN.FirstOrDefault Is Nothing Then
                                    Dim db1 As New DataClasses1DataContext
                                    ' The HSN row always splits IGST in half for SGST and CGST:
                                    ' igst 18 gives SGST 9 and CGST 9. The item itself takes sgst
                                    ' and cgst straight from the payload, which may differ.
                                    db1.tblHSNs.InsertOnSubmit(New tblHSN With {.HSN_Code = Convert.ToString(itm.hsh_sac), .Description = Convert.ToString(itm.hsh_sac_detail), _
                                                                                            .IGST = CDbl(Convert.ToDouble(itm.igst).ToString), .SGST = CDbl(Convert.ToDouble(itm.igst).ToString) / 2, .CGST = CDbl(Convert.ToDouble(itm.igst).ToString) / 2, .CESS = CDbl(Convert.ToDouble(itm.cess).ToString)})
                                    db1.SubmitChanges()
                                End If
                            Catch ex As Exception

                            End Try
                            _item.HSN_SAC = CStr(itm.hsh_sac)
                            _item.HSN_SAC_Detail = CStr(itm.hsh_sac_detail)
                            _item.IGST = Convert.ToDouble(itm.igst)
                            _item.SGST = Convert.ToDouble(itm.sgst)
                            _item.CGST = Convert.ToDouble(itm.cgst)
                            _item.CESS = Convert.ToDouble(itm.cess)
                            _item.SKU_Barcode = itm.itemcode
                            _item.Cost = itm.mrp
                            _item.Selling_Price = itm.itemprice
                            _item.Purchase_Price = itm.purchase_rate
                            _item.Measure = itm.baseunit
                            _item.Discount = itm.discount
                            _item.Description = itm.itemdescription
                            _item.Company_Code = _CompanyCode
                            _item.ExpireDate = itm.expiredate
                            _item.Group = gtid
                            ' The payload sends flags as numbers; zero maps to False and any other
                            ' value to True, so 2 gives True.
                            _item.Sell_Include_Tax = If(itm.salesincludetax = 0, False, True)
                            _item.Purchase_Include_Tax = If(itm.purchaseincludetax = 0, False, True)
                            _item.Status = If(itm.status = 0, False, True)
                            _item.AskWeight = If(itm.askweight = 0, False, True)
                            Try
                                ' An image is fetched only when the item names a file. The bytes
                                ' replace the stored image whole. A failed fetch is swallowed and
                                ' the old image is kept.
                                If itm.itemimage <> "" Then
                                    Dim str1 As Stream = GetApiImage(getreg(_ProductName, "regFruitUrl") & "/ItemImages/" & itm.itemimage)
                                    Dim ms As New MemoryStream()
                                    str1.CopyTo(ms)
                                    Dim bytes As Byte() = ms.ToArray()
                                    _item.Image = bytes


                                End If
                            Catch ex As Exception

                            End Try
                            ' This only clears the local variable. The context still tracks the
                            ' changed row, so SubmitChanges on the next line saves every edit made
                            ' above.
                            _item = Nothing
                            db.SubmitChanges()
                        Else
                            ' New items get the same field mapping as updates, with no HSN insert
                            ' on this branch.
                            Dim _ent As New linqItem
                            With _ent
                                .Item_Name = itm.itemname
                                .GujaratiName = itm.gujaratiname
                                .Type = itm.type
                                .HSN_SAC = CStr(itm.hsh_sac)
                                .HSN_SAC_Detail = CStr(itm.hsh_sac_detail)
                                .IGST = Convert.ToDouble(itm.igst)
                                .SGST = Convert.ToDouble(itm.sgst)
                                .CGST = Convert.ToDouble(itm.cgst)
                                .CESS = Convert.ToDouble(itm.cess)
                                .SKU_Barcode = itm.itemcode
                                .Cost = itm.mrp
                                .Selling_Price = itm.itemprice
                                .Purchase_Price = itm.purchase_rate
                                .Measure = itm.baseunit
                                .Discount = itm.discount
                                .Description = itm.itemdescription
                                .Company_Code = _CompanyCode
                                .ExpireDate = itm.expiredate
                                .Group = gtid
                                .Sell_Include_Tax = If(itm.salesincludetax = 0, False, True)
                                .Purchase_Include_Tax = If(itm.purchaseincludetax = 0, False, True)
                                .Status = If(itm.status = 0, False, True)
                                .AskWeight = If(itm.askweight = 0, False, True)
                                Try
                                    If itm.itemimage <> "" Then
                                        Dim str1 As Stream = GetApiImage(getreg(_ProductName, "regFruitUrl") & "/ItemImages/" & itm.itemimage)
                                        Dim ms As New MemoryStream()
                                        str1.CopyTo(ms)
                                        Dim bytes As Byte() = ms.ToArray()
                                        .Image = bytes


                                    End If
                                Catch ex As Exception

                                End Try
                            End With

                            db.linqItems.InsertOnSubmit(_ent)
                            db.SubmitChanges()
                            ' Runs after SubmitChanges, so the new item already exists and
                            ' InventoryInsert can look up its id by barcode. Items that were only
                            ' updated get no new inventory rows.
                            InventoryInsert(itm.itemcode)
                        End If
                    Catch ex As Exception
                        ' A new context drops the failed row's pending change, so later rows still save.
                        db = New DataClasses1DataContext
                    End Try

                Next

            End If
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Creates the stock record for a newly inserted item: a tblInventory row with CreditDebit 0
    ''' and an "Opening" inventory ledger row with Purchased and Available both 0.
    ''' PurchaseOrderToPurchase later adds to that ledger, and only when such a prior row exists.
    ''' All errors are swallowed.
    ''' </summary>
    Public Sub InventoryInsert(itemCode As String)
        Try
            Dim _db As New DataClasses1DataContext
            ' When no item has this barcode, FirstOrDefault yields the default value for the id's
            ' type. The comparison with Nothing treats that value as not found, so nothing is
            ' written.
            Dim getitem = (From cust In _db.linqItems Where cust.SKU_Barcode = itemCode Select cust.id).FirstOrDefault
            If getitem <> Nothing Then
                Dim item As New tblInventorylinq
                item.Company_Code = _CompanyCode
                item.CreditDebit = 0
                item.Item = getitem
                _db.tblInventorylinqs.InsertOnSubmit(item)
                _db.SubmitChanges()
                ' The ledger lives in a second data context and is submitted separately. If this
                ' insert fails, the tblInventory row from the previous submit stays saved.
                Using _db1 As New NewsDBMLDataContext
                    Dim ledgerEntry As New tblinventoryledger
                    ledgerEntry.Purchased = 0
                    ledgerEntry.Available = 0
                    ledgerEntry.Date = Now
                    ledgerEntry.Type = "Opening"
                    ledgerEntry.Doc_No = "Not available"
                    ledgerEntry.Item = getitem
                    _db1.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                    _db1.SubmitChanges()
                End Using
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Deletes any local file at filename, then opens the image's response stream from the API's
    ''' ItemImages path. Exceptions are printed to the console.
    ''' </summary>
    Public Sub DownloadFile(filename As String, imgName As String)
        Try
            If My.Computer.FileSystem.FileExists(filename) Then
                My.Computer.FileSystem.DeleteFile(filename)
            End If
            Dim str1 As Stream = GetApiImage(getreg(_ProductName, "regFruitUrl") & "/ItemImages/" & imgName)

        Catch ex As Exception
            Console.WriteLine(ex.Message)

        End Try
        ' Blocks until a line is read from standard input, whether or not the steps above
        ' succeeded.
        Console.ReadLine()
    End Sub
    ''' <summary>
    ''' Same pull and field mapping as InsertUpdateItem, but only for items whose barcode is not yet
    ''' stored locally. Existing items, their prices and their images are left untouched. Returns 1
    ''' after the loop and 0 if the download or parse throws.
    ''' </summary>
    Public Function InsertOnlyItem()

        Try
            Dim jsonstring As String = GetApi(getreg(_ProductName, "regFruitUrl") + "/viewcompanyitems?company_id=" + getreg(_ProductName, "regFruitCompanyID"))

            Dim jsonData As ItemUpdate = JsonConvert.DeserializeObject(Of ItemUpdate)(jsonstring)
            If jsonData.Items.Length > 0 Then
                Dim db As New DataClasses1DataContext
                For Each itm In jsonData.Items

                    Try
                        Dim gtid = 0
                        Try
                            Dim getgrp = (From cust In db.Tbl_ItemGroups Where cust.GroupName = itm.categoryname).ToList()(0)
                            If getgrp IsNot Nothing Then
                                gtid = getgrp.id
                            End If
                        Catch ex As Exception

                        End Try
                        Dim _item = (From cust In db.linqItems Where cust.SKU_Barcode = itm.itemcode).FirstOrDefault
                        If _item Is Nothing Then

                            Dim _ent As New linqItem
                            With _ent
                                .Item_Name = itm.itemname
                                .GujaratiName = itm.gujaratiname
                                .Type = itm.type
                                Try
                                    ' Here the HSN check runs inside the With block, before the
                                    ' tax fields are set. As in InsertUpdateItem, it submits
                                    ' through its own context and halves IGST: 12 gives SGST 6 and
                                    ' CGST 6.
                                    Dim GetHSN = (From i In (New DataClasses1DataContext).tblHSNs Where i.HSN_Code = Convert.ToString(itm.hsh_sac) Select i)
                                    If GetHSN.FirstOrDefault Is Nothing Then
                                        Dim db1 As New DataClasses1DataContext
                                        db1.tblHSNs.InsertOnSubmit(New tblHSN With {.HSN_Code = Convert.ToString(itm.hsh_sac), .Description = Convert.ToString(itm.hsh_sac_detail), _
                                                                                                .IGST = CDbl(Convert.ToDouble(itm.igst).ToString), .SGST = CDbl(Convert.ToDouble(itm.igst).ToString) / 2, .CGST = CDbl(Convert.ToDouble(itm.igst).ToString) / 2, .CESS = CDbl(Convert.ToDouble(itm.cess).ToString)})
                                        db1.SubmitChanges()
                                    End If
                                Catch ex As Exception

                                End Try
                                .HSN_SAC = CStr(itm.hsh_sac)
                                .HSN_SAC_Detail = CStr(itm.hsh_sac_detail)
                                .IGST = Convert.ToDouble(itm.igst)
                                .SGST = Convert.ToDouble(itm.sgst)
                                .CGST = Convert.ToDouble(itm.cgst)
                                .CESS = Convert.ToDouble(itm.cess)
                                .SKU_Barcode = itm.itemcode
                                .Cost = itm.mrp
                                .Selling_Price = itm.itemprice
                                .Purchase_Price = itm.purchase_rate
                                .Measure = itm.baseunit
                                .Discount = itm.discount
                                .Description = itm.itemdescription
                                .Company_Code = _CompanyCode
                                .ExpireDate = itm.expiredate
                                .Group = gtid
                                .Sell_Include_Tax = If(itm.salesincludetax = 0, False, True)
                                .Purchase_Include_Tax = If(itm.purchaseincludetax = 0, False, True)
                                .Status = If(itm.status = 0, False, True)
                                .AskWeight = If(itm.askweight = 0, False, True)
                                Try
                                    If itm.itemimage <> "" Then
                                        Dim str1 As Stream = GetApiImage(getreg(_ProductName, "regFruitUrl") & "/ItemImages/" & itm.itemimage)
                                        Dim ms As New MemoryStream()
                                        str1.CopyTo(ms)
                                        Dim bytes As Byte() = ms.ToArray()
                                        .Image = bytes


                                    End If
                                Catch ex As Exception

                                End Try
                            End With

                            db.linqItems.InsertOnSubmit(_ent)
                            db.SubmitChanges()
                            ' The opening inventory rows are created only after the new item has
                            ' been committed, so its id can be found by barcode.
                            InventoryInsert(itm.itemcode)
                        End If
                    Catch ex As Exception
                        ' A new context drops the failed row's pending change, so later rows still save.
                        db = New DataClasses1DataContext
                    End Try

                Next

            End If
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Updates only Selling_Price on local items matched by barcode from the /itemwithprice list.
    ''' Returns 1 when the list parsed and was walked, and 0 when parsing fails, which includes a
    ''' failed download since GetApi then returns non-JSON text.
    ''' </summary>
    Public Function UpdateItemPrice() As Integer

        ' Calls GetApi on a new instance. GetApi uses no instance state, so this behaves like
        ' calling it on Me.
        Dim priceJson = New AplUpdate().GetApi(getreg(_ProductName, "regFruitUrl") + "/itemwithprice?company_id=" + getreg(_ProductName, "regFruitCompanyID"))
        Try
            Dim itemprice As UpdatePriceLIst() = JsonConvert.DeserializeObject(Of UpdatePriceLIst())(priceJson)
            If itemprice.Length > 0 Then
                Dim db As New DataClasses1DataContext
                For Each item In itemprice
                    Try
                        ' ToList()(0) throws for a barcode with no local item. The empty Catch
                        ' then skips that price and goes on with the next, and no new context is
                        ' made here.
                        Dim _item = (From cust In db.linqItems Where cust.SKU_Barcode = item.itemcode).ToList()(0)
                        _item.Selling_Price = item.itemprice
                        db.SubmitChanges()
                    Catch ex As Exception

                    End Try

                Next

            End If
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Sends the current stock of every inventory row for this company to /counterinventory. When
    ''' id is 1 it shows the server's message and returns Nothing. Any other id returns the server's
    ''' Status. On an exception it writes to the log and returns Nothing.
    ''' </summary>
    Public Function UploadStock(id As Integer)
        Try
            Dim Stock As New UploadStock
            'UploadStock
            Dim dt As New DataTable
            Dim newcon As New SqlConnection(GblConectionString)
            newcon.Open()
            ' Because of the left join, an inventory row whose item no longer exists is still
            ' sent, with null itemcode and itemunit. CreditDebit is sent as the item's current
            ' stock.
            Dim cmd1 As New SqlCommand("SELECT [Item].[SKU/Barcode] as itemcode,[CreditDebit] as itemcurrentstock,[Item].Measure as itemunit FROM [dbo].[tblInventory] left join [dbo].[Item] on [dbo].[tblInventory].Item=[dbo].[Item].[id] where [tblInventory].[Company Code]=@CompanyCode", newcon)
            cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            Using sda = New SqlDataAdapter(cmd1)

                sda.Fill(dt)
            End Using
            ' Json.NET writes a DataTable as an array of row objects keyed by column name. The SQL
            ' aliases therefore set the JSON field names: itemcode, itemcurrentstock and itemunit.
            Stock.items = dt
            Stock.counter_id = getreg(_ProductName, "regFruitCounterid")
            Stock.company_id = getreg(_ProductName, "regFruitCompanyID")
            Stock.company_name = getreg(_ProductName, "regFruitCompanyName")
            Dim ExpVal As String = PostApI(getreg(_ProductName, "regFruitUrl") & "/counterinventory", JsonConvert.SerializeObject(Stock))
            ' PostApI returns the raw response text on success, and ReponseStock picks Status and
            ' message out of it.
            Dim reponse As ReponseStock = JsonConvert.DeserializeObject(Of ReponseStock)(ExpVal)
            newcon.Close()
            If id = 1 Then
                If reponse.Status Then
                    XtraMessageBox.Show(reponse.message, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    XtraMessageBox.Show(reponse.message, "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If
            Else
                Return reponse.Status
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "====== INSERT UPDATE ITEM FUNCTION ==== " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function
    ''' <summary>
    ''' Sends today's sold quantity per item to /countertodaysale. It uses the same UploadStock
    ''' payload shape and the same id handling and return values as UploadStock.
    ''' </summary>
    Public Function UploadSalesItem(id As Integer)
        Try
            Dim Stock As New UploadStock
            'UploadStock
            Dim dt As New DataTable
            Dim newcon As New SqlConnection(GblConectionString)
            newcon.Open()
            ' Quantities are summed per barcode and unit over today's invoices. With two invoices
            ' of 3 and 2 of one item, that gives one row with 5. The sum goes out under the
            ' itemcurrentstock alias so the payload matches the stock upload. Because of the left
            ' joins, an invoice with no lines adds a row with null code and unit.
            Dim cmd1 As New SqlCommand("select [Item].Measure as itemunit,sum([Quantity]) as itemcurrentstock ,[Item].[SKU/Barcode]  as itemcode from [dbo].[Sale Invoice] left join  [dbo].[Sale Invoice Item List] as SaleList on [Sale Invoice].id=SaleList.[Invoice Code] left join [dbo].[Item] on [Item].id=SaleList.Item where [Invoice Date] =@InvoiceDate  and [Sale Invoice].[Company Code]=@CompanyCode  group by [SKU/Barcode],Measure ", newcon)
            ' Today's date is passed as yyyy-MM-dd text, and SQL Server converts it when comparing
            ' with Invoice Date. Only invoices dated exactly today are counted.
            cmd1.Parameters.AddWithValue("@InvoiceDate", Today.Date.ToString("yyyy-MM-dd"))
            cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            Using sda = New SqlDataAdapter(cmd1)
                sda.Fill(dt)
            End Using
            Stock.items = dt
            Stock.counter_id = getreg(_ProductName, "regFruitCounterid")
            Stock.company_id = getreg(_ProductName, "regFruitCompanyID")
            Stock.company_name = getreg(_ProductName, "regFruitCompanyName")
            Dim ExpVal As String = PostApI(getreg(_ProductName, "regFruitUrl") & "/countertodaysale", JsonConvert.SerializeObject(Stock))
            Dim reponse As ReponseStock = JsonConvert.DeserializeObject(Of ReponseStock)(ExpVal)
            newcon.Close()
            If id = 1 Then
                If reponse.Status Then
                    XtraMessageBox.Show(reponse.message, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    XtraMessageBox.Show(reponse.message, "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If
            Else
                Return reponse.Status
            End If

        Catch ex As Exception
            ' This writes the same log heading as UploadStock, so the stack trace text is what
            ' tells the two apart.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "====== INSERT UPDATE ITEM FUNCTION ==== " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    ''' <summary>
    ''' Returns an empty table with a fixed 16-column line-item schema and no rows. The column names
    ''' match the line-item fields copied in PurchaseOrderToPurchase, except that this table has no
    ''' IGST or IGST amount column.
    ''' </summary>
    Public Function DetailDataTable() As DataTable

        Dim detailTable = New DataTable
        With detailTable
            .Columns.Add("Item", GetType(String))
            .Columns.Add("Type", GetType(String))
            .Columns.Add("HSN_SAC", GetType(String))
            .Columns.Add("Quantity", GetType(Double))
            .Columns.Add("_1_Rate", GetType(Double))
            .Columns.Add("_1_Discount", GetType(Double))
            .Columns.Add("Total_Discount", GetType(Double))
            .Columns.Add("Taxable_Values", GetType(Double))
            .Columns.Add("CGST", GetType(Double))
            .Columns.Add("CGST_Amt_", GetType(Double))
            .Columns.Add("SGST", GetType(Double))
            .Columns.Add("SGST_Amt_", GetType(Double))
            .Columns.Add("CESS", GetType(Double))
            .Columns.Add("CESS_Amt_", GetType(Double))
            .Columns.Add("Total_Amt_", GetType(Double))
            .Columns.Add("Company_Code", GetType(Integer))
        End With
        Return detailTable
    End Function
    ''' <summary>
    ''' Turns a stored purchase order into a purchase invoice. It adds the order total to the
    ''' vendor's balance ledger, copies every order line, and raises each item's available stock.
    ''' Returns 2 when an invoice with this id already exists, 1 when it finishes (also when no
    ''' order matches), and 0 on any exception. Steps are submitted one by one, so an exception
    ''' partway leaves the earlier rows saved.
    ''' </summary>
    Public Function PurchaseOrderToPurchase(OrderId As String)
        Try
            Dim _db As New DataClasses1DataContext
            ' The duplicate check compares Invoice_ID with the order id, because the new invoice
            ' below reuses the order's id as its invoice id.
            Dim order = (From i In _db.Purchase_Invoices Where i.Company_Code = _CompanyCode And i.Invoice_ID = OrderId Select i.id).FirstOrDefault
            If order <> Nothing Then
                Return 2
            End If
            Dim Porder = (From i In _db.Purchase_Invoice_Orders Where i.Company_Code = _CompanyCode And i.Order_ID = OrderId Select i).FirstOrDefault
            If Porder IsNot Nothing Then
                ' The vendor's latest ledger row is found by the highest id. Vendor_Name holds the
                ' vendor's numeric id as text, which Val turns into a number.
                Dim lastEntry = (From i In _db.Business_Balance_Ledgers Where i.Identy = Val(Porder.Vendor_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                ' When the vendor has no ledger history, no balance row is written and the invoice
                ' is still created.
                If lastEntry IsNot Nothing Then
                    Dim led As New Business_Balance_Ledger
                    led.Date = Now
                    led.Type = "Purchase Item"
                    led.Note = Convert.ToDouble(lastEntry.Closing_Balance) & " Ruppes credit added"
                    led.Doc_No = OrderId
                    led.Company_Code = _CompanyCode
                    led.Identy = Val(Porder.Vendor_Name)
                    led.Credit = Porder.Total_Invoice
                    ' The new closing balance is the last one plus the order total. A closing
                    ' balance of 1000 and an order of 250 give 1250, with Credit 250.
                    led.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Porder.Total_Invoice
                    _db.Business_Balance_Ledgers.InsertOnSubmit(led)
                    _db.SubmitChanges()
                End If

                Dim _Invoice As New Purchase_Invoice

                With _Invoice
                    .Invoice_Date = Now
                    .Reference = Porder.Reference
                    ' The due date is set to the same moment as the invoice date.
                    .Due_Date = Now
                    .Vendor_Name = Porder.Vendor_Name
                    .GST_Tin = Porder.GST_Tin
                    .Advance = Porder.Advance
                    .Total_Invoice = Porder.Total_Invoice
                    .Total_Discount = Porder.Total_Discount
                    .Total_Taxable = Porder.Total_Taxable
                    .Total_Tax = Porder.Total_Tax
                    .Total_IGST = Porder.Total_IGST
                    .Total_SGST = Porder.Total_SGST
                    .Total_CGST = Porder.Total_CGST
                    .Total_CESS = Porder.Total_CESS
                    .Company_Code = _CompanyCode
                    .Invoice_ID = Porder.Order_ID
                    .Role = Porder.Role
                    .Year = Now.Year
                    Dim _Month As String() = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
                    ' Now.Month is 1 to 12, while the array starts at index 0. March is month 3,
                    ' which reads index 2 and gives "March".
                    .Month = _Month(Now.Month - 1)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                _db.Purchase_Invoices.InsertOnSubmit(_Invoice)
                _db.SubmitChanges()
                ' This query is deferred and runs when the loop below enumerates it. It matches
                ' lines on the order's numeric id, not on its text Order_ID.
                Dim itemdetail = From i In _db.Purchase_Invoice_Order_Lists Where i.Company_Code = _CompanyCode And i.Order_Id = Porder.id
                ' Reads the new invoice back by its Invoice_ID to get the id that each copied line
                ' stores as Invoice_Code.
                Dim pub = (From i In _db.Purchase_Invoices Where i.Company_Code = _CompanyCode And i.Invoice_ID = OrderId Select i.id).FirstOrDefault

                If pub <> Nothing Then
                    For Each item In itemdetail
                        Dim sale As New Purchase_Invoice_Item_List
                        With sale
                            .Item = Convert.ToString(item.Item)
                            .Type = Convert.ToString(item.Type)
                            .HSN_SAC = Convert.ToString(item.HSN_SAC)
                            ._1_Rate = Convert.ToDouble(item._1_Rate)
                            .Taxable_Values = Convert.ToDouble(item.Taxable_Values)
                            ._1_Discount = Convert.ToDouble(item._1_Discount)
                            .Total_Discount = Convert.ToDouble(item.Total_Discount)
                            .SGST = Convert.ToDouble(item.SGST)
                            .SGST_Amt_ = Convert.ToDouble(item.SGST_Amt_)
                            .CGST = Convert.ToDouble(item.CGST)
                            .CGST_Amt_ = Convert.ToDouble(item.CGST_Amt_)
                            .IGST = Convert.ToDouble(item.IGST)
                            .IGST_Amt_ = Convert.ToDouble(item.IGST_Amt_)
                            .CESS = Convert.ToDouble(item.CESS)
                            .CESS_Amt_ = Convert.ToDouble(item.CESS_Amt_)
                            .Total_Amt_ = Convert.ToDouble(item.Total_Amt_)
                            ' Quantity is converted to Int32, which rounds to the nearest whole
                            ' number with ties to even, so 2.5 becomes 2. Last_Quantity gets the
                            ' same value.
                            .Quantity = Convert.ToInt32(item.Quantity)
                            .Company_Code = _CompanyCode
                            .Last_Quantity = Convert.ToInt32(item.Quantity)
                            .Invoice_Code = pub
                        End With
                        _db.Purchase_Invoice_Item_Lists.InsertOnSubmit(sale)
                        _db.SubmitChanges()
                        Dim db As New NewsDBMLDataContext
                        Dim item_ As Integer = CType(Val(item.Item), Integer)
                        Dim quntity = item.Quantity
                        ' Each line opens its own ledger context and reads the item's latest
                        ' ledger row by highest id. Items with no earlier row, such as an opening
                        ' row from InventoryInsert, get no stock entry.
                        Dim old = (From i In db.tblinventoryledgers Where i.Item = Val(item_) Order By i.id Descending Select i).FirstOrDefault
                        If old IsNot Nothing Then
                            Dim available = old.Available
                            Dim led As New tblinventoryledger
                            led.Purchased = Convert.ToDouble(quntity)
                            ' Available carries forward from the last row. With 10 available and 5
                            ' purchased, the new row records Purchased 5 and Available 15.
                            led.Available = Convert.ToDouble(available) + Convert.ToDouble(quntity)
                            led.Date = Now
                            ' The note begins with a gray color tag for display. It uses the
                            ' quantity rounded to Int32, while Purchased keeps the unrounded
                            ' value.
                            led.Note = "<color=gray>" & Convert.ToInt32(quntity).ToString & " Item Purchased"
                            led.Type = "Purchase"
                            led.Doc_No = OrderId
                            led.Item = Val(item_)
                            led.Counter_Name = GblCounterName
                            led.User_ID = _UserName
                            db.tblinventoryledgers.InsertOnSubmit(led)
                            db.SubmitChanges()
                        End If

                    Next


                End If

            End If
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
