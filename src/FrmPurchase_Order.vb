' Lists a company's purchase orders in GridView1, shows the focused order's lines in a second
' grid, and links those orders to a remote service whose base URL, company id and counter id are
' read with getreg. On load the grids are styled, a ribbon page of actions and a navigation bar of
' sort and group links are built, and SqlDataSource1 is filled for _CompanyCode. Each change of
' focus then refills SqlDataSource2 with the focused id. Upload sends the focused order and its
' lines as JSON. Synchronous download fetches an order by its Order_ID, prices each returned item
' from the local item table into DetailDataTable rows, and writes the results back onto the
' existing local order and line records. Edit, invoice and remote-edit actions pass the focused id
' to child forms, through EditRecordID or a constructor argument, and then reload the list.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress
Imports DevExpress.XtraSpellChecker
Imports DevExpress.LookAndFeel
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Newtonsoft.Json
Imports System.Windows.Forms
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Threading.Tasks
Imports System.Collections.Generic
Imports System.Drawing

Public Class FrmPurchase_Order

    ''' <summary>
    ''' Builds the empty in-memory shape for recomputed order lines. Its column names match the
    ''' Purchase_Invoice_Order_List properties that GetPurchaseoderSyn copies from it, and the
    ''' Compute sums there read the amount columns by these exact names.
    ''' </summary>
    Public Function DetailDataTable() As DataTable
        Dim detailTable As New DataTable
        detailTable.Columns.Add("Item", GetType(String))
        detailTable.Columns.Add("Type", GetType(String))
        detailTable.Columns.Add("HSN_SAC", GetType(String))
        detailTable.Columns.Add("Quantity", GetType(Double))
        detailTable.Columns.Add("_1_Rate", GetType(Double))
        detailTable.Columns.Add("_1_Discount", GetType(Double))
        detailTable.Columns.Add("Total_Discount", GetType(Double))
        detailTable.Columns.Add("Taxable_Values", GetType(Double))
        detailTable.Columns.Add("CGST", GetType(Double))
        detailTable.Columns.Add("CGST_Amt_", GetType(Double))
        detailTable.Columns.Add("SGST", GetType(Double))
        detailTable.Columns.Add("SGST_Amt_", GetType(Double))
        detailTable.Columns.Add("CESS", GetType(Double))
        detailTable.Columns.Add("CESS_Amt_", GetType(Double))
        detailTable.Columns.Add("Total_Amt_", GetType(Double))
        detailTable.Columns.Add("Company_Code", GetType(Integer))
        Return detailTable

    End Function

    ''' <summary>
    ''' Downloads one remote order by its Order_ID and rewrites the matching local order and line
    ''' records from it. Returns 1 when the request and parsing succeed, even if no item matched.
    ''' Returns 0 when any step outside the per-item handlers throws. itemSynchronous_ItemClick
    ''' turns this into a success or fail message.
    ''' </summary>
    Function GetPurchaseoderSyn(ByVal OrderID As String)

        Try


            ' The query string carries the company id and counter id from settings, plus the order
            ' id as given.
            Dim response As String = (New AplUpdate).GetApi(getreg(_ProductName, "regFruitUrl") _
            & "/getpurchaseorder?company_id=" & getreg(_ProductName, "regFruitCompanyID") _
            & "&order_id=" & OrderID _
            & "&counter_id=" & getreg(_ProductName, "regFruitCounterid"))

            ' The JSON reply is mapped onto GetPurchaseOrderSynData. If items is missing, reading
            ' its Length throws, which lands in the outer catch and returns 0.
            Dim goodsdetail As GetPurchaseOrderSynData = JsonConvert.DeserializeObject(Of GetPurchaseOrderSynData)(response)



            ' An empty items array skips all database work but still returns 1.
            If goodsdetail.items.Length > 0 Then

                Dim db As New DataClasses1DataContext
                Dim itemdt As DataTable = DetailDataTable()

                For Each item In goodsdetail.items


                    ' Each item is handled in its own Try, so a failure on one item drops only
                    ' that item's row and the loop continues.
                    Try
                        ' Val reads the leading numeric part of itemcode, so "1205" and "1205A"
                        ' both compare as 1205, and an empty code becomes 0. When several items
                        ' match, the newest by id wins.
                        Dim itemrecord = (From cust In db.linqItems Where cust.SKU_Barcode = Val(item.itemcode) And cust.Company_Code = _CompanyCode Order By cust.id Descending).FirstOrDefault

                        ' Items with no local match add no row, so every total below covers
                        ' matched items only.
                        If Not itemrecord Is Nothing Then
                            Dim itemNewRow As DataRow
                            itemNewRow = itemdt.NewRow()
                            itemNewRow("Item") = Convert.ToString(itemrecord.id)
                            itemNewRow("Type") = Convert.ToString(itemrecord.Type)
                            itemNewRow("HSN_SAC") = Convert.ToString(itemrecord.HSN_SAC)
                            ' Quantity is the remote itemcurrentstock value read with Val, so
                            ' non-numeric text counts as 0.
                            itemNewRow("Quantity") = Val(item.itemcurrentstock)

                            Dim taxableRate As Double = 0

                            ' For tax-inclusive prices, the tax part is removed by dividing by 1
                            ' plus IGST/100. Example: price 118, IGST 18, quantity 5 and discount
                            ' 2 give a rate of 118 / 1.18 = 100 and a taxable value of 100 * 5 - 2
                            ' * 5 = 490.
                            If itemrecord.Purchase_Include_Tax = True Then


                                Dim Rate As Double = Convert.ToDouble(itemrecord.Purchase_Price)
                                Dim Tax As Double = itemrecord.IGST / 100
                                Dim Divided As Double = 1 + Tax
                                Dim taxableValue As Double = Rate / Divided

                                itemNewRow("_1_Rate") = Convert.ToDouble(itemrecord.Purchase_Price) / Divided

                                ' The taxable value is stored on the row and also kept in
                                ' taxableRate for the tax amounts below. The per-unit discount is
                                ' subtracted once per unit.
                                itemNewRow("Taxable_Values") = (Convert.ToDouble(itemrecord.Purchase_Price) / Divided) * Val(item.itemcurrentstock) - itemrecord.Discount * Val(item.itemcurrentstock)
                                taxableRate = (Convert.ToDouble(itemrecord.Purchase_Price) / Divided) * Val(item.itemcurrentstock) - itemrecord.Discount * Val(item.itemcurrentstock)

                            Else
                                ' Tax-exclusive prices are used as the rate directly. Price 100,
                                ' quantity 3 and discount 0 give a taxable value of 300.
                                Dim Rate As Double = Convert.ToDouble(itemrecord.Purchase_Price)
                                itemNewRow("_1_Rate") = Convert.ToDouble(itemrecord.Purchase_Price)

                                itemNewRow("Taxable_Values") = Convert.ToDouble(itemrecord.Purchase_Price) * Val(item.itemcurrentstock) - (itemrecord.Discount * Val(item.itemcurrentstock))
                                taxableRate = Convert.ToDouble(itemrecord.Purchase_Price) * Val(item.itemcurrentstock) - (itemrecord.Discount * Val(item.itemcurrentstock))

                            End If

                            itemNewRow("_1_Discount") = itemrecord.Discount
                            ' The total discount is the per-unit discount times the quantity; in
                            ' the inclusive example, 2 * 5 = 10.
                            itemNewRow("Total_Discount") = itemrecord.Discount * Val(item.itemcurrentstock)


                            ' Each tax amount comes from taxableRate at that item's own
                            ' percentage. In the inclusive example, CGST 9 and SGST 9 give 44.1
                            ' each on 490. The divisor above uses IGST, while these amounts use
                            ' CGST, SGST and CESS.
                            itemNewRow("SGST") = itemrecord.SGST
                            itemNewRow("SGST_Amt_") = taxableRate * itemrecord.SGST / 100
                            itemNewRow("CGST") = itemrecord.CGST
                            itemNewRow("CGST_Amt_") = taxableRate * itemrecord.CGST / 100
                            itemNewRow("CESS") = itemrecord.CESS


                            itemNewRow("CESS_Amt_") = taxableRate * itemrecord.CESS / 100

                            ' The line total is the taxable value plus all three taxes. The
                            ' inclusive example gives 490 + 44.1 + 44.1 + 0 = 578.2. The exclusive
                            ' example with 9 and 9 gives 300 + 27 + 27 = 354.
                            Dim taxAmount As Double = Convert.ToDouble(taxableRate * itemrecord.CGST / 100) + Convert.ToDouble(taxableRate * itemrecord.SGST / 100) + Convert.ToDouble(taxableRate * itemrecord.CESS / 100)

                            itemNewRow("Total_Amt_") = taxableRate + taxAmount

                            itemNewRow("Company_Code") = _CompanyCode
                            itemdt.Rows.Add(itemNewRow)
                        End If

                    Catch ex As Exception

                    End Try

                Next


                ' Header totals are rewritten only when at least one line was priced; otherwise
                ' the local order is left untouched.
                If itemdt.Rows.Count > 0 Then
                    ' The local order must already exist for this company and Order_ID. Indexing
                    ' an empty list throws, and the method then returns 0.
                    Dim pInv = (From i In db.Purchase_Invoice_Orders Where i.Company_Code = _CompanyCode And i.Order_ID = OrderID).ToList()(0)
                    ' Invoice total and grand total both equal the sum of line totals. The tax
                    ' total is the sum of the three tax columns.
                    pInv.Total_Invoice = Convert.ToDouble(itemdt.Compute("SUM(Total_Amt_)", String.Empty))
                    pInv.Total_Discount = Convert.ToDouble(itemdt.Compute("SUM(Total_Discount)", String.Empty))
                    pInv.Total_Taxable = Convert.ToDouble(itemdt.Compute("SUM(Taxable_Values)", String.Empty))
                    pInv.Total_Tax = Convert.ToDouble(itemdt.Compute("SUM(SGST_Amt_)", String.Empty)) +
                        Convert.ToDouble(itemdt.Compute("SUM(CGST_Amt_)", String.Empty)) +
                        Convert.ToDouble(itemdt.Compute("SUM(CESS_Amt_)", String.Empty))
                    ' IGST is set to 0 because only CGST, SGST and CESS amounts are computed per
                    ' line.
                    pInv.Total_IGST = 0
                    pInv.Total_CGST = Convert.ToDouble(itemdt.Compute("SUM(CGST_Amt_)", String.Empty))
                    pInv.Total_CESS = Convert.ToDouble(itemdt.Compute("SUM(CESS_Amt_)", String.Empty))
                    pInv.Total_SGST = Convert.ToDouble(itemdt.Compute("SUM(SGST_Amt_)", String.Empty))
                    pInv.Grand_Total = Convert.ToDouble(itemdt.Compute("SUM(Total_Amt_)", String.Empty))
                    ' Every row carries _CompanyCode, so the first row's value equals the filter
                    ' used above.
                    pInv.Company_Code = itemdt(0)("Company_Code")
                    pInv.User_ID = _UserName
                    pInv.Counter_Name = GblCounterName
                    ' A failed header save does not stop the line updates below.
                    Try
                        db.SubmitChanges()
                    Catch ex As Exception

                    End Try

                    If Not pInv Is Nothing Then
                        For Each dw As DataRow In itemdt.Rows
                            Try
                                ' Lines are matched on the local item id and the local order id
                                ' (pInv.id), not the remote Order_ID. A line with no existing
                                ' record throws on the index and is skipped, so no new lines are
                                ' inserted here.
                                Dim nInv As Purchase_Invoice_Order_List = (From i In db.Purchase_Invoice_Order_Lists Where i.Company_Code = _CompanyCode And i.Item = dw("Item").ToString And i.Order_Id = Convert.ToInt32(pInv.id)).ToList()(0)
                                nInv.Item = Convert.ToString(dw("Item"))
                                nInv.Type = Convert.ToString(dw("Type"))
                                nInv.HSN_SAC = Convert.ToString(dw("HSN_SAC"))
                                nInv._1_Rate = Convert.ToDouble(dw("_1_Rate"))
                                nInv.Taxable_Values = Convert.ToDouble(dw("Taxable_Values"))
                                nInv._1_Discount = Convert.ToDouble(dw("_1_Discount"))
                                nInv.Total_Discount = Convert.ToDouble(dw("Total_Discount"))
                                nInv.SGST = Convert.ToDouble(dw("SGST"))
                                nInv.SGST_Amt_ = Convert.ToDouble(dw("SGST_Amt_"))
                                nInv.CGST = Convert.ToDouble(dw("CGST"))
                                nInv.CGST_Amt_ = Convert.ToDouble(dw("CGST_Amt_"))
                                nInv.IGST = 0
                                nInv.IGST_Amt_ = 0
                                nInv.CESS = Convert.ToDouble(dw("CESS"))
                                nInv.CESS_Amt_ = Convert.ToDouble(dw("CESS_Amt_"))
                                nInv.Total_Amt_ = Convert.ToDouble(dw("Total_Amt_"))
                                ' Quantity is stored as an Integer. Convert.ToInt32 rounds the
                                ' Double to the nearest whole number with halves going to even, so
                                ' 2.5 becomes 2 and 3.5 becomes 4.
                                nInv.Quantity = Convert.ToInt32(dw("Quantity"))
                                nInv.Company_Code = Convert.ToInt32(dw("Company_Code"))
                                ' Each line is submitted on its own, so lines saved before a later
                                ' failure stay saved.
                                db.SubmitChanges()
                            Catch ex As Exception

                            End Try
                        Next
                    End If
                End If
            End If

            Return 1
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Creates three navigation groups and links each GridView1 column into all of them by
    ''' FieldName. NavBarControl1_LinkClicked later uses the active group's caption and the link
    ''' caption to group or sort that column, so the captions set here must match the strings tested
    ''' there.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim group0 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        group0.Caption = "Group"
        group0.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim group1 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        group1.Caption = "Sort (A-Z)"
        group1.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim group2 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        group2.Caption = "Sort (Z-A)"
        group2.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim sort1Item As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add()
            sort1Item.Caption = col.FieldName
            ' Date columns get a clock icon on their link.
            If col.ColumnType.ToString() = "System.DateTime" Then
                sort1Item.SmallImage = ImageCollection1.Images("Time_16x16")
            End If
            ' The name is lowercased before comparison, so "ID" and "Company Code" are also left
            ' out of all three groups.
            Select Case col.FieldName.ToLower()
                Case "id", "company code"
                Case Else
                    group1.ItemLinks.Add(sort1Item)
                    group2.ItemLinks.Add(sort1Item)

                    group0.ItemLinks.Add(sort1Item)
            End Select
        Next
        NavBarControl1.Groups.Add(group0)
        NavBarControl1.Groups.Add(group1)
        NavBarControl1.Groups.Add(group2)
    End Sub

    ''' <summary>
    ''' Reloads the main list. The provider prefix is prepended to the configured connection string,
    ''' the first query parameter is set to the current company, and Fill re-runs the query. Most
    ''' actions call this after a child form closes or the grid view is reset.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub

    ''' <summary>
    ''' Sends the focused order to the remote purchaseorder endpoint and shows the service's reply
    ''' message. Any error shows a generic fail message and is appended to the log file. Nothing is
    ''' returned in every case.
    ''' </summary>
    Private Function UploadPurchaseOrder()
        Try

            Dim updateponew = New UploadPurchaseOrder

            Dim sqlCon As New SqlConnection
            Dim sqlCmd As New SqlCommand

            'Fatching Purcase Order Starts

            Dim dt1 As New DataTable

            ' One connection opened here serves both queries and is closed after the post.
            Dim sqlcon1 As New SqlConnection(GblConectionString)
            sqlcon1.Open()

            ' The column aliases give the header fields the names copied into UploadPurchaseOrder
            ' below. The focused grid id selects the row, scoped to the current company.
            Dim cmd1 As New SqlCommand("SELECT [Vendor Name] as SupplierID,[Invoice Date] as PurchaseDate, [Total Invoice] as TotalInvoice ,[Order_ID] as OrderId  FROM [dbo].[Purchase_Invoice_Order] where [Company Code]=@CompanyCode And [id]=@id", sqlcon1)
            cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            cmd1.Parameters.AddWithValue("@id", GetRowValue(GridView1, colid))

            Using sda1 As New SqlDataAdapter(cmd1)
                sda1.Fill(dt1)
            End Using

            If dt1.Rows.Count > 0 Then

                ' Counter and company ids come from the stored settings, not from the local order
                ' record.
                updateponew.counter_id = getreg(_ProductName, "regFruitCounterid")
                updateponew.company_id = getreg(_ProductName, "regFruitCompanyID")
                updateponew.supplier_id = dt1(0)("SupplierID")
                updateponew.purchasedate = dt1(0)("PurchaseDate")
                updateponew.totalinvoice = dt1(0)("TotalInvoice")
                updateponew.order_id = dt1(0)("OrderId")


                Dim dt2 As New DataTable
                ' The left join maps each line's local item id to that item's SKU/Barcode and
                ' Measure. Quantity is converted to text, so itemcurrentstock is sent as a string.
                ' Lines are filtered by the focused id passed as @OrderId.
                Dim cmd2 As New SqlCommand("SELECT [Item].[SKU/Barcode] as itemcode,convert(varchar(Max),[Quantity]) as itemcurrentstock,[Item].Measure as itemunit FROM [dbo].[Purchase_Invoice_Order_List] left join [dbo].[Item] on [Purchase_Invoice_Order_List].Item=[dbo].[Item].id where [Purchase_Invoice_Order_List].[Company Code]=@CompanyCode And Order_Id=@OrderId", sqlcon1)
                cmd2.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd2.Parameters.AddWithValue("@OrderId", GetRowValue(GridView1, colid))
                Using sda2 As New SqlDataAdapter(cmd2)
                    sda2.Fill(dt2)
                End Using

                ' The DataTable is assigned whole. When serialized by Json.NET, a DataTable
                ' becomes an array of objects keyed by the aliases itemcode, itemcurrentstock and
                ' itemunit.
                updateponew.items = dt2


            End If

            '========Post Purchase Order
            Dim obj = New AplUpdate
            ' The whole object is serialized to JSON and posted. The reply is parsed as
            ' ReponseStock, whose message is shown in both outcomes.
            Dim purchaseorder As ReponseStock = JsonConvert.DeserializeObject(Of ReponseStock)(obj.PostApI(getreg(_ProductName, "regFruitUrl") & "/purchaseorder", JsonConvert.SerializeObject(updateponew)))
            sqlcon1.Close()

            ' Status is converted with CBool, so a value it cannot convert throws into the catch
            ' below.
            If CBool(purchaseorder.Status) = True Then


                XtraMessageBox.Show(purchaseorder.message, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else

                XtraMessageBox.Show(purchaseorder.message, "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        Catch ex As Exception
            ' The log entry is appended under the Setting folder beside the executable, with a
            ' fixed heading naming this function.
            XtraMessageBox.Show("Some Error Occur", "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine _
                                                      & "====== UPLAOD PURCHASE ORDER FUNCTION ==== " & Environment.NewLine _
                                                       & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Opens New_Purchase_Invoice1 in the given mode for the focused order, with the focused id
    ''' placed in EditRecordID first, then reloads the list. Nothing happens when CheckRow rejects
    ''' the grid state. Always returns Nothing.
    ''' </summary>
    Function InvoiceRecord(action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New New_Purchase_Invoice1(action), False)
            refresh()
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens the new-order form and reloads the list afterwards.
    ''' </summary>
    Sub NewRecord()
        Child(New FrmNewPurchase_Order(Mode.NewRow), True)
        refresh()
    End Sub

    ''' <summary>
    ''' Builds a ribbon category and page for this screen on the Startup ribbon. In each string
    ''' array, element 0 is the caption and element 1 the Name. An existing category with the same
    ''' Name is removed first, so calling this again replaces the category rather than duplicating
    ''' it.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        ' Ribbon objects are built on the UI thread once Load has returned, since the default
        ' Startup instance belongs to that thread.
        BeginInvoke(New MethodInvoker(Sub()
                     Dim categoryNew As DevExpress.XtraBars.Ribbon.RibbonPageCategory =
                         New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
                     Dim NewPage As DevExpress.XtraBars.Ribbon.RibbonPage =
                         New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                     Dim existingCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory
                     ' Only the first category with that Name is removed; the loop exits there.
                     For Each existingCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                         If existingCategory.Name = categoryNew.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                             Exit For
                         End If
                     Next
                     categoryNew.Pages.Add(NewPage)
                     ' ===========================================custom Item 
                     Dim btnItem = New DevExpress.XtraBars.BarButtonItem()
                     ' Every bar item takes a fresh id from the ribbon's manager, so its id does
                     ' not clash with other items on that manager.
                     btnItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     btnItem.Caption = "New"
                     ' Glyph paths are relative, so they resolve against the process's current
                     ' directory. A missing file throws from the Bitmap constructor.
                     btnItem.LargeGlyph = New Bitmap("Images\Add_32x32.png")
                     ' Visual Basic's relaxed delegate conversion lets AddressOf a parameterless
                     ' Sub handle ItemClick; the sender and event arguments are dropped.
                     AddHandler btnItem.ItemClick, AddressOf Me.NewRecord
                     Dim bgrp1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     bgrp1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnItem})
                     ' Edit

                     Dim DownloadItem = New DevExpress.XtraBars.BarButtonItem()
                     DownloadItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     DownloadItem.Caption = "Edit"
                     DownloadItem.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
                     AddHandler DownloadItem.ItemClick, AddressOf Me.itemEdit_ItemClick
                     ' Purchase invoice New Fruit booking
                     Dim purchaseFruitApi = New DevExpress.XtraBars.BarButtonItem()
                     purchaseFruitApi.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     purchaseFruitApi.Caption = "Purchase Order Fruit"
                     purchaseFruitApi.LargeGlyph = New Bitmap("Images\online-purchase.png")
                     AddHandler purchaseFruitApi.ItemClick, AddressOf Me.itemPurchaseAPI_ItemClick

                     Dim uploadItem = New DevExpress.XtraBars.BarButtonItem()
                     uploadItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     uploadItem.Caption = "Purchase Order Upload"
                     uploadItem.LargeGlyph = New Bitmap("Images\cloud-computing.png")
                     AddHandler uploadItem.ItemClick, AddressOf Me.itemUpload_ItemClick
                     ' Add to purchase order grid from purchase invoice fruit app
                     Dim synchronousItem = New DevExpress.XtraBars.BarButtonItem()
                     synchronousItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     synchronousItem.Caption = "Purchase Order Fruit synchronous"
                     synchronousItem.LargeGlyph = New Bitmap("Images\pc-synchronization-with-cloud-data.png")
                     AddHandler synchronousItem.ItemClick, AddressOf Me.itemSynchronous_ItemClick

                     Dim editApiItem = New DevExpress.XtraBars.BarButtonItem()
                     editApiItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     editApiItem.Caption = "Purchase Order Fruit Edit"
                     editApiItem.LargeGlyph = New Bitmap("Images\curriculum.png")
                     AddHandler editApiItem.ItemClick, AddressOf Me.itemeditPurchaseAPI_ItemClick

                     Dim removeItem = New DevExpress.XtraBars.BarButtonItem()
                     removeItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     removeItem.Caption = "Remove"
                     removeItem.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
                     AddHandler removeItem.ItemClick, AddressOf Me.itemRemove_ItemClick
                     Dim bgrp2REmove = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     bgrp2REmove.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {removeItem})

                     Dim ChangeAttStin = New DevExpress.XtraBars.BarButtonItem()
                     ChangeAttStin.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     ChangeAttStin.Caption = "Purchase Order To Purchase"
                     ChangeAttStin.LargeGlyph = New Bitmap("Images\return.png")
                     AddHandler ChangeAttStin.ItemClick, AddressOf Me.itemPurchaseitemInvoiceeturn_ItemClick
                     '======= Repoting

                     Dim PrintItem = New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
                     PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     PrintItem.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
                     ' The DropDown style with ActAsDropDown False splits the button. Its main
                     ' part raises ItemClick (grid print preview), and its arrow opens the popup
                     ' assigned to DropDownControl below.
                     PrintItem.ButtonStyle = BarButtonStyle.DropDown
                     PrintItem.ActAsDropDown = False
                     AddHandler PrintItem.ItemClick, AddressOf Me.itemPrintItem_ItemClick
                     Dim PopupPrint = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

                     Dim QuickPrint = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
                     QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
                     AddHandler QuickPrint.ItemClick, AddressOf Me.itemQuickPrint_ItemClick
                     Dim SaveItemChildPrint0 = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     SaveItemChildPrint0.Glyph = New Bitmap("Images\SaveHollow.png")
                     Dim subSaveItemChildPrint0_1 = New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
                     subSaveItemChildPrint0_1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     subSaveItemChildPrint0_1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                     SaveItemChildPrint0.AddItems(New BarButtonItem() {subSaveItemChildPrint0_1})

                     PopupPrint.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrint})

                     '====
                     Dim PrintItemChildPrint0 = New DevExpress.XtraBars.BarButtonItem With {.Caption = "Invoice"}
                     PrintItemChildPrint0.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     PrintItemChildPrint0.LargeGlyph = New Bitmap("Images\PrintListRange (2).png")
                     ' This is the same split button for report layouts. A click runs Reporting
                     ' with PRINTSHOW, and the popup offers the two layouts.
                     PrintItemChildPrint0.ButtonStyle = BarButtonStyle.DropDown
                     PrintItemChildPrint0.ActAsDropDown = False
                     PrintItemChildPrint0.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                     AddHandler PrintItemChildPrint0.ItemClick, AddressOf Me.itemPrintItemChildPrint0_ItemClick
                     Dim QuickPrintFormate1 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Fromate1")
                     QuickPrintFormate1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     QuickPrintFormate1.Glyph = New Bitmap("Images\PrintListRange (2).png")
                     AddHandler QuickPrintFormate1.ItemClick, AddressOf Me.itemQuickPrintFormate1_ItemClick
                     Dim QuickPrintFormate2 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Fromate2")
                     QuickPrintFormate2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     QuickPrintFormate2.Glyph = New Bitmap("Images\SaveHollow.png")
                     AddHandler QuickPrintFormate2.ItemClick, AddressOf Me.itemQuickPrintFormate2_ItemClick
                     Dim PopupPrintItemChildPrint0 = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

                     PopupPrintItemChildPrint0.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrintFormate1, QuickPrintFormate2})
                     PrintItem.DropDownControl = PopupPrint
                     PrintItemChildPrint0.DropDownControl = PopupPrintItemChildPrint0

                     Dim bgrpAction = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     ' The buttons appear left to right in this array order.
                     bgrpAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {DownloadItem, purchaseFruitApi, uploadItem, synchronousItem, editApiItem, ChangeAttStin, PrintItem, PrintItemChildPrint0})

                     Dim itemRefresh = New DevExpress.XtraBars.BarButtonItem()
                     itemRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     itemRefresh.Caption = "Refresh"
                     itemRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
                     Dim bgrpRefresh = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     bgrpRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {itemRefresh})
                     AddHandler itemRefresh.ItemClick, AddressOf Me.itemRefresh_ItemClick

                     Dim itemSortRemoveSort = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
                     itemSortRemoveSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
                     itemSortRemoveSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

                     AddHandler itemSortRemoveSort.ItemClick, AddressOf Me.itemSortReset_ItemClick

                     Dim itemSortClearGroup = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
                     itemSortClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
                     itemSortClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     AddHandler itemSortClearGroup.ItemClick, AddressOf Me.itemItemClick

                     Dim itimsortClearGrouxClearFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
                     itimsortClearGrouxClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
                     itimsortClearGrouxClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     AddHandler itimsortClearGrouxClearFilter.ItemClick, AddressOf Me.itemFilterClearFilter_ItemClick

                     Dim bgrp3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     bgrp3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {itemSortClearGroup, itemSortRemoveSort, itimsortClearGrouxClearFilter})

                     'View

                     Dim bareditFixedGroupTop = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
                     bareditFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     bareditFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                     bareditFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler bareditFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                              ' The sender of EditValueChanged is the in-place
                                                                              ' check editor, so its EditValue already holds the
                                                                              ' new state.
                                                                              If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                              Else
                                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                              End If
                                                                          End Sub
                     ' The footer box starts unchecked, and toggling it shows or hides GridView1's
                     ' footer.
                     Dim bareditShowFooter = New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
                     bareditShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     bareditShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                     bareditShowFooter.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler bareditShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                               GridView1.OptionsView.ShowFooter = True
                                                                           Else
                                                                               GridView1.OptionsView.ShowFooter = False
                                                                           End If
                                                                       End Sub
                     Dim bareditSmoothScrolling = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
                     bareditSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     bareditSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                     bareditSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler bareditSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                                If bareditSmoothScrolling.EditValue = False Then
                                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                                Else
                                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                                End If
                                                                            End Sub
                     Dim gprgView = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     gprgView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bareditShowFooter, bareditFixedGroupTop, bareditSmoothScrolling})

                     '=== Group Page
                     NewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {bgrp1, bgrp2REmove, bgrpAction, bgrpRefresh, gprgView, bgrp3})
                     ' Invoke from the UI thread runs the delegate directly. The category is added
                     ' only after its page and groups are complete, and the new page is then
                     ' selected.
                     Me.Invoke(Sub()
                                   Startup.RibbonControl1.PageCategories.Add(categoryNew)
                                   Startup.RibbonControl1.SelectedPage = NewPage
                               End Sub)

                 End Sub))
    End Sub
    ''' <summary>
    ''' Opens a report layout filtered to the focused order. QUICKPRINT loads
    ''' Rpt_PurchaseOrder1.repx and PRINTSHOW loads Rpt_PurchaseOrder.repx, both from the Report
    ''' folder relative to the current directory; other modes show nothing. Errors stop the wait
    ''' indicator and are appended to the log.
    ''' </summary>
    Function Reporting(Mode As JalteNix.Reporting)
        Try

            Dim quantity As Integer = 0

            ' Despite its name, this variable holds the focused row's id. With no focused row, the
            ' cell value is Nothing and CType gives 0, which leads to the prompt below.
            quantity = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")

            If quantity > 0 Then
                WaitStart()

                Select Case Mode

                    Case JalteNix.Reporting.QUICKPRINT
                        Dim report As DevExpress.XtraReports.UI.XtraReport = XtraReport.FromFile("Report\Rpt_PurchaseOrder1.repx", True)

                        ' A FilterString such as id=42 restricts the report to the order with that
                        ' id.
                        report.FilterString = "id=" & quantity.ToString
                        Dim pt As ReportPrintTool = New ReportPrintTool(report)

                        ' The wait indicator is closed before the preview opens, because
                        ' ShowPreviewDialog is modal and does not return until the preview is
                        ' closed.
                        WaitStop()

                        pt.ShowPreviewDialog()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim report As DevExpress.XtraReports.UI.XtraReport = XtraReport.FromFile("Report\Rpt_PurchaseOrder.repx", True)
                        report.FilterString = "id=" & quantity.ToString
                        Dim pt As ReportPrintTool = New ReportPrintTool(report)

                        WaitStop()

                        pt.ShowPreviewDialog()

                End Select

            Else
                ' Shown when the focused id is 0 or less, including when no row is focused.
                Msg("Please select one row after do action")

            End If


        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine _
                                                      & "Sale Invoice" & Environment.NewLine _
                                                       & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Task.Run lets Load return first, and Invoke brings the work back onto the UI thread because
    ''' every call inside touches controls. GridView1 is styled before ApplyingNavBars reads its
    ''' columns. refresh loads data last, before StopAnimation.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Task.Run(Sub()
                     Invoke(Sub()
                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                GridView2.OptionsView.ShowColumnHeaders = False

                                GridView2.OptionsFind.AlwaysVisible = False
                                GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

                                ' The name in each pair is what CreateOwnPage matches to find and
                                ' replace this screen's ribbon category.
                                CreateOwnPage(New String() {"PurchaseOrder", "ctrinvPurchaseOrder"}, Color.FromArgb(216, 110, 142), New String() {"PurchaseOrder", "pagesforPurchaseOrder"})
                                ApplyingNavBars()


                                refresh()
                                StopAnimation()


                            End Sub)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Reloads the detail grid for the newly focused order, passing its id as text to the first
    ''' query parameter. If the reload throws, the detail grid keeps its previous contents.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString
            SqlDataSource2.Fill()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
    End Sub

    Private Sub itemPrint_ItemClick()
        NewRecord()
        refresh()
    End Sub

    ''' <summary>
    ''' The link caption is the column's FieldName set in ApplyingNavBars, so it indexes the column
    ''' directly. Grouping always puts the column at group level 0.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            Me.GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub


    ''' <summary>
    ''' Opens FrmNewPurchase_Order in edit mode, with the focused order's id passed through
    ''' EditRecordID, then reloads the list.
    ''' </summary>
    Private Sub itemEdit_ItemClick()
        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)
            Child(New FrmNewPurchase_Order(Mode.EditRow), True)
            refresh()


        End If
    End Sub

    ''' <summary>
    ''' Opens the remote order form for a new order, using id 0 with "NewRow".
    ''' </summary>
    Private Sub itemPurchaseAPI_ItemClick()

        Child(New FrmPurchaseOrderFruitApi(0, "NewRow"), False)
        refresh()

    End Sub

    ''' <summary>
    ''' WaitStop normally runs because UploadPurchaseOrder catches its own errors.
    ''' </summary>
    Private Sub itemUpload_ItemClick()

        'Sync Stock Wise
        WaitStart()
        UploadPurchaseOrder()
        WaitStop()

    End Sub

    Private Sub itemSynchronous_ItemClick()
        WaitStart()

        ' The remote order is requested by the Order_Id column, not the local id.
        Dim responseCode As Integer = GetPurchaseoderSyn(GetRowValue(GridView1, colOrder_Id))

        If responseCode = 1 Then

            XtraMessageBox.Show("Successfully Synchronous Data.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Else

            XtraMessageBox.Show("Fail Synchronous Data", "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        WaitStop()

        ' The list is reloaded after the message so that updated totals show.
        refresh()

    End Sub

    ''' <summary>
    ''' Remote edit passes the focused local id and "EditRow" straight to the form constructor.
    ''' </summary>
    Private Sub itemeditPurchaseAPI_ItemClick()

        Child(New FrmPurchaseOrderFruitApi(GetRowValue(GridView1, colid), "EditRow"), False)
        refresh()
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the order header by its local id, then each of its lines, and
    ''' reloads the list.
    ''' </summary>
    Private Sub itemRemove_ItemClick()
        If CheckRow(GridView1) Then
            Dim db As New DataClasses1DataContext

            If Question("Are you sure to delete this Purchase Order?Series does not maintain.") Then
                Dim db1 As New DataClasses1DataContext
                Dim OrderID As Integer = Val(GetRowValue(GridView1, colid))

                Dim item = (From i In db1.Purchase_Invoice_Orders Where i.id = OrderID Select i).FirstOrDefault

                db1.Purchase_Invoice_Orders.DeleteOnSubmit(item)
                db1.SubmitChanges()


                ' AsEnumerable makes the Order_Id filter run in memory over the rows read from
                ' Purchase_Invoice_Order_Lists.
                Dim itemlist = (From i In db1.Purchase_Invoice_Order_Lists.AsEnumerable() Where i.Order_Id = OrderID Select i).ToList()

                If Not itemlist Is Nothing Then
                    For Each rowToDelete In itemlist
                        db1.Purchase_Invoice_Order_Lists.DeleteOnSubmit(rowToDelete)
                        ' Each line deletion is submitted on its own, so lines deleted before a
                        ' failure stay deleted.
                        db1.SubmitChanges()
                    Next
                    MessageBox.Show("Delete Record Successfull.....")
                    refresh()
                End If


            End If

        End If

    End Sub

    ''' <summary>
    ''' Converts the focused order to a purchase invoice by opening New_Purchase_Invoice1 in
    ''' ChangeAttenstion mode through InvoiceRecord.
    ''' </summary>
    Private Sub itemPurchaseitemInvoiceeturn_ItemClick()
        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)
            InvoiceRecord(Mode.ChangeAttenstion)

        End If
    End Sub

    ''' <summary>
    ''' Preview and print both render the grid as currently displayed, including its sorting,
    ''' grouping and filter.
    ''' </summary>
    Private Sub itemPrintItem_ItemClick()
        GridView1.ShowPrintPreview()

    End Sub

    Private Sub itemQuickPrint_ItemClick()
        GridView1.Print()

    End Sub

    ''' <summary>
    ''' The Invoice button and Fromate1 both use the PRINTSHOW layout; Fromate2 uses the QUICKPRINT
    ''' layout.
    ''' </summary>
    Private Sub itemPrintItemChildPrint0_ItemClick()
        Reporting(JalteNix.Reporting.PRINTSHOW)

    End Sub

    Private Sub itemQuickPrintFormate1_ItemClick()
        Reporting(JalteNix.Reporting.PRINTSHOW)
    End Sub

    Private Sub itemQuickPrintFormate2_ItemClick()
        Reporting(JalteNix.Reporting.QUICKPRINT)
    End Sub

    Private Sub itemRefresh_ItemClick()
        refresh()
    End Sub

    ''' <summary>
    ''' Each reset clears one aspect of the grid's view and then reloads the data.
    ''' </summary>
    Private Sub itemSortReset_ItemClick()
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub itemItemClick()
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub itemFilterClearFilter_ItemClick()
        ' An empty filter string removes every active filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
End Class
