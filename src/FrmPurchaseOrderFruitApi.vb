' Builds and saves a company's purchase order: the grid lists each item with the quantity sold on
' a day and its summed inventory, the user enters an order quantity per row, and the order is
' stored as one Purchase_Invoice_Order header plus Purchase_Invoice_Order_List lines. The
' constructor's Mode picks the path: "NewRow" lists every item of the company with zero
' quantities, and any other value reloads the saved order G_PID and its lines. All handlers share
' dtDetail, which Load binds to the grid, the quick-fill buttons rewrite, and Insertdata or
' UpdateData read back, recomputing tax per line in a DetailDataTable staging table before summing
' it into the header. When a new order is saved, Insertdata must commit first, because
' UploadPurchaseOrder then finds that header by its Order_ID text and posts it as JSON to the
' service URL kept in the registry.
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json


Public Class FrmPurchaseOrderFruitApi
#Region "Public Function PayDetailTable"
    ''' <summary>
    ''' Grid source shared by every handler. Load adds rows by position, so the column order here
    ''' must match those Rows.Add calls. ID 0 marks a row not yet saved, and a non-zero ID is the id
    ''' of a saved list row. The "Price" column holds the quantity to order, not a price: Insertdata
    ''' and UpdateData store it as Quantity.
    ''' </summary>
    Public Function PayDetailTable() As DataTable


        Dim TblItem As New DataTable

        TblItem.Columns.Add("ID", GetType(Integer))
        TblItem.Columns.Add("Item_ID", GetType(Integer))
        TblItem.Columns.Add("ItemCode", GetType(String))
        TblItem.Columns.Add("Measure", GetType(String))
        TblItem.Columns.Add("CurrentInventory", GetType(Double))
        TblItem.Columns.Add("TodaySales", GetType(Double))
        TblItem.Columns.Add("Price", GetType(Double))
        TblItem.Columns.Add("Compny_ID", GetType(Integer))

        Return TblItem
    End Function

#End Region
#Region "FrmMultiPrice_Set PageLoad"
    ''' <summary>
    ''' Id of the Purchase_Invoice_Order being edited. UpdateData uses it both as the header id and
    ''' as the Order_Id of its lines. It is only read outside "NewRow" mode.
    ''' </summary>
    Dim G_PID As Integer = 0
    ''' <summary>
    ''' Only the exact string "NewRow" selects the create path, in both Load and
    ''' SimpleButton1_Click. Any other value is treated as edit.
    ''' </summary>
    Dim G_Mode As String = ""



    Public Sub New(P_ID As Integer, Mode As String)
        FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MaximizeBox = True
        MaximizeBox = True
        InitializeComponent()
        G_PID = P_ID
        G_Mode = Mode.ToString
        ' The adapters are designer components, so they can only be filled after
        ' InitializeComponent. They load the company, item and business lookup sources for the
        ' current _CompanyCode before Load runs.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)


    End Sub
#End Region
    ''' <summary>
    ''' Staging table for one save. It holds one row per order line, with the computed rate,
    ''' discount, per-tax amounts and total. Its columns are then summed with Compute to fill the
    ''' header totals and copied field by field into the list records.
    ''' </summary>
    Public Function DetailDataTable() As DataTable


        Dim DtTbl As New DataTable

        DtTbl.Columns.Add("Item", GetType(String))
        DtTbl.Columns.Add("Type", GetType(String))
        DtTbl.Columns.Add("HSN_SAC", GetType(String))
        DtTbl.Columns.Add("Quantity", GetType(Double))
        DtTbl.Columns.Add("_1_Rate", GetType(Double))
        DtTbl.Columns.Add("_1_Discount", GetType(Double))
        DtTbl.Columns.Add("Total_Discount", GetType(Double))
        DtTbl.Columns.Add("Taxable_Values", GetType(Double))
        DtTbl.Columns.Add("CGST", GetType(Double))
        DtTbl.Columns.Add("CGST_Amt_", GetType(Double))
        DtTbl.Columns.Add("SGST", GetType(Double))
        DtTbl.Columns.Add("SGST_Amt_", GetType(Double))
        DtTbl.Columns.Add("CESS", GetType(Double))
        DtTbl.Columns.Add("CESS_Amt_", GetType(Double))
        DtTbl.Columns.Add("Total_Amt_", GetType(Double))
        DtTbl.Columns.Add("Company_Code", GetType(Integer))

        Return DtTbl
    End Function
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        If GetRowValue(GridView1, colCurrentInventory) = 0 Then

        End If
        GridView1.BestFitColumns()
        ' UpdateCurrentRow posts the pending cell edit into dtDetail, so the quick-fill buttons
        ' and the save handlers read the value just typed.
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub FrmMultiPrice_Set_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            txtOrderId.Focus()
            ' The default order id is today's date as day-month-year text. The edit path
            ' overwrites it with the saved Order_ID.
            txtOrderId.Text = Now.Date.ToString("dd-MM-yyyy")

            dtDetail = PayDetailTable()
            GridControl1.DataSource = dtDetail


            ' Adds an "Item" field hidden and an "Item Name" field shown to the search lookup's
            ' popup view.
            Me.RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            Me.RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True

            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

            GridView1.SelectAll()
            If G_Mode.ToString = "NewRow" Then
                ' AsEnumerable makes the company filter run in memory, after the items are read.
                ' The loop below then issues one stock query per item, on a new connection each
                ' time.
                Dim companyItems = From i In New DataClasses1DataContext().linqItems.AsEnumerable Where i.Company_Code = _CompanyCode Select i
                For Each item In companyItems
                    Dim db As New DataClasses1DataContext()
                    Dim sqlconn As New System.Data.SqlClient.SqlConnection()
                    Dim SqlCmd As New System.Data.SqlClient.SqlCommand()
                    Dim Dttbl As New System.Data.DataTable
                    sqlconn = New SqlConnection(GblConectionString)
                    sqlconn.Open()
                    ' The inner union yields one row per sold item for the date (CurrentStock 0)
                    ' and one row per inventory entry (TodaySale 0), and the outer query keeps
                    ' only @Item and sums both columns. For example, sales of 3 and 2 that day
                    ' plus inventory entries +10 and -4 give TodaySale 5 and CurrentStock 6 in a
                    ' single row.
                    Dim stockQuery = "  select [Item],sum(TodaySale) as TodaySale,sum(CurrentStock) as CurrentStock from (" _
                & "   SELECT [Item],sum([Quantity]) as TodaySale, 0 as CurrentStock " _
                & " FROM [dbo].[Sale Invoice Item List] " _
                & "  left join [dbo].[Sale Invoice] on [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] " _
                & "  where [Invoice Date]=@InvoiceDate and [Sale Invoice].[Company Code]=@CompanyCode " _
                & " group by [Item] " _
                & "  union all  " _
                & "  SELECT [Item] ,0  as TodaySale ,[CreditDebit] as CurrentStock  FROM [dbo].[tblInventory] " _
                & "  where [Company Code]=@CompanyCode) ItemList where [Item]=@Item group by [Item]"
                    SqlCmd = New System.Data.SqlClient.SqlCommand(stockQuery, sqlconn)
                    ' The sales date is passed as a yyyy-MM-dd string for today. The inventory sum
                    ' has no date filter.
                    SqlCmd.Parameters.AddWithValue("@InvoiceDate", Now.ToString("yyyy-MM-dd"))
                    SqlCmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                    SqlCmd.Parameters.AddWithValue("@Item", item.id)
                    Using da1 As New System.Data.SqlClient.SqlDataAdapter(SqlCmd)
                        da1.Fill(Dttbl)
                    End Using
                    sqlconn.Close()

                    ' No row comes back when the item had no sale on that date and has no
                    ' inventory entry, so both figures are set to 0.
                    If Dttbl.Rows.Count > 0 Then
                        ' ID 0 marks the row as new and the quantity starts at 0. Insertdata only
                        ' keeps rows with ID 0 and a non-zero quantity, so untouched items are not
                        ' saved.
                        dtDetail.Rows.Add(0, Convert.ToInt32(item.id), Convert.ToString(item.SKU_Barcode), Convert.ToString(item.Measure), Convert.ToDouble(Dttbl.Rows(0)("CurrentStock")), Convert.ToDouble(Dttbl.Rows(0)("TodaySale")), Convert.ToDouble(0), _CompanyCode)
                    Else
                        dtDetail.Rows.Add(0, Convert.ToInt32(item.id), Convert.ToString(item.SKU_Barcode), Convert.ToString(item.Measure), Convert.ToDouble(0), Convert.ToDouble(0), Convert.ToDouble(0), _CompanyCode)
                    End If



                Next
                GridControl1.DataSource = dtDetail
            Else
                Dim DBRead As New DataClasses1DataContext()
                ' If no header matches G_PID for this company, nothing is loaded: the grid stays
                ' empty and both fields stay editable.
                Dim savedOrder = DBRead.Purchase_Invoice_Orders.Where(Function(i) i.Company_Code = _CompanyCode And i.id = G_PID).FirstOrDefault
                If savedOrder IsNot Nothing Then
                    txtOrderId.Text = savedOrder.Order_ID
                    txtSupplierName.EditValue = savedOrder.Vendor_Name
                    ' Locked because UpdateData never writes Order_ID or Vendor_Name back to the
                    ' header.
                    txtOrderId.Enabled = False
                    txtSupplierName.Enabled = False
                    Dim orderLines = From i In DBRead.Purchase_Invoice_Order_Lists.AsEnumerable Where i.Company_Code = _CompanyCode And i.Order_Id = savedOrder.id Select i
                    For Each orderLine In orderLines

                        Dim db As New DataClasses1DataContext()
                        Dim sqlconn As New System.Data.SqlClient.SqlConnection()
                        Dim SqlCmd As New System.Data.SqlClient.SqlCommand()
                        Dim Dttbl As New System.Data.DataTable
                        sqlconn = New SqlConnection(GblConectionString)
                        sqlconn.Open()
                        Dim stockQuery = "  SELECT [Item],sum(TodaySale) as TodaySale,sum(CurrentStock) as CurrentStock from (" _
                    & "   SELECT [Item],sum([Quantity]) as TodaySale, 0 as CurrentStock " _
                    & " FROM [dbo].[Sale Invoice Item List] " _
                    & "  left join [dbo].[Sale Invoice] on [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] " _
                    & "  where [Invoice Date]=@InvoiceDate and [Sale Invoice].[Company Code]=@CompanyCode " _
                    & " group by [Item] " _
                    & "  union all  " _
                    & "  SELECT [Item] ,0  as TodaySale ,[CreditDebit] as CurrentStock  FROM [dbo].[tblInventory] " _
                    & "  where [Company Code]=@CompanyCode) ItemList where [Item]=@Item group by [Item]"
                        SqlCmd = New System.Data.SqlClient.SqlCommand(stockQuery, sqlconn)
                        ' In edit mode the sales figure uses the order's own invoice date rather
                        ' than today, while CurrentStock is still the full inventory sum.
                        SqlCmd.Parameters.AddWithValue("@InvoiceDate", Convert.ToDateTime(savedOrder.Invoice_Date).ToString("yyyy-MM-dd"))
                        SqlCmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                        SqlCmd.Parameters.AddWithValue("@Item", orderLine.Item)
                        Using da1 As New System.Data.SqlClient.SqlDataAdapter(SqlCmd)
                            da1.Fill(Dttbl)
                        End Using
                        sqlconn.Close()

                        ' The item is looked up again for its barcode and measure. The line's Item
                        ' value is matched against the item id.
                        Dim item = DBRead.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.id = orderLine.Item).FirstOrDefault
                        If Dttbl.Rows.Count > 0 Then
                            ' The first value is the saved list row id, which is non-zero.
                            ' UpdateData filters on this. The item must still exist for this
                            ' company, because item is dereferenced.
                            dtDetail.Rows.Add(orderLine.id, Convert.ToInt32(orderLine.Item), Convert.ToString(item.SKU_Barcode), Convert.ToString(item.Measure), Convert.ToDouble(Dttbl.Rows(0)("CurrentStock")), Convert.ToDouble(Dttbl.Rows(0)("TodaySale")), Convert.ToDouble(orderLine.Quantity), _CompanyCode)
                        Else
                            dtDetail.Rows.Add(orderLine.id, Convert.ToInt32(orderLine.Item), Convert.ToString(item.SKU_Barcode), Convert.ToString(item.Measure), Convert.ToDouble(0), Convert.ToDouble(0), Convert.ToDouble(orderLine.Quantity), _CompanyCode)
                        End If



                    Next
                    GridControl1.DataSource = dtDetail
                End If


            End If


        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi Load" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever the grid's row count changes. It formats every DateTime column as a long date
    ''' with the day name, and every Double column to two decimals with a footer sum. For example,
    ''' 1234.5 shows as " 1,234.50" under a culture that uses commas for thousands.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sends a saved order to the external service. It reads the header whose Order_ID equals
    ''' txtOrderId.Text, fills an UploadPurchaseOrder object with it, attaches the lines as a table,
    ''' posts the JSON and shows the returned message. It has no return value, and any exception is
    ''' shown as a generic error and logged.
    ''' </summary>
    Private Function UploadPurchaseOrder()
        Try
            Dim PObj As New UploadPurchaseOrder

            Dim sqlconn As New System.Data.SqlClient.SqlConnection()
            Dim SqlCmd As New System.Data.SqlClient.SqlCommand()
            Dim Dttbl As New System.Data.DataTable

            sqlconn = New SqlConnection(GblConectionString)
            sqlconn.Open()

            ' The header is found by company and the Order_ID text, not by numeric id, so it only
            ' works once Insertdata has committed the header.
            SqlCmd = New System.Data.SqlClient.SqlCommand("SELECT [id], [Vendor Name] as SupplierID,[Invoice Date] as PurchaseDate, [Total Invoice] as TotalInvoice ,[Order_ID] as OrderId  FROM [dbo].[Purchase_Invoice_Order] where [Company Code]=@CompanyCode And [Order_ID]=@OrderId", sqlconn)
            SqlCmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            SqlCmd.Parameters.AddWithValue("@OrderId", txtOrderId.Text)
            Using da As New System.Data.SqlClient.SqlDataAdapter(SqlCmd)
                da.Fill(Dttbl)
            End Using


            If Dttbl.Rows.Count > 0 Then

                ' The counter and company ids sent to the service come from registry values read
                ' through getreg, not from the database.
                PObj.counter_id = getreg(_ProductName, "regFruitCounterid")
                PObj.company_id = getreg(_ProductName, "regFruitCompanyID")
                PObj.supplier_id = Dttbl.Rows(0)("SupplierID")
                PObj.purchasedate = Dttbl.Rows(0)("PurchaseDate")
                PObj.totalinvoice = Dttbl.Rows(0)("TotalInvoice")
                PObj.order_id = Dttbl.Rows(0)("OrderId")

                Dim Dttbl2 As New System.Data.DataTable
                ' Each line gives the item's SKU/Barcode, its unit, and the ordered Quantity
                ' converted to text under the name itemcurrentstock. Because of the left join, a
                ' line whose item is gone still comes back, with null code and unit.
                Dim SqlCmd1 As New System.Data.SqlClient.SqlCommand("SELECT [Item].[SKU/Barcode] as itemcode,convert(varchar(Max),[Quantity]) as itemcurrentstock,[Item].Measure as itemunit FROM [dbo].[Purchase_Invoice_Order_List] left join [dbo].[Item] on [Purchase_Invoice_Order_List].Item=[dbo].[Item].id where [Purchase_Invoice_Order_List].[Company Code]=@CompanyCode And Order_Id=@OrderId", sqlconn)
                SqlCmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' List rows point to the header's numeric id, so the id column of the first query
                ' is used here, not Order_ID.
                SqlCmd1.Parameters.AddWithValue("@OrderId", Dttbl.Rows(0)("id"))
                Using da As New System.Data.SqlClient.SqlDataAdapter(SqlCmd1)
                    da.Fill(Dttbl2)
                End Using
                ' Json.NET serializes a DataTable as an array of objects keyed by the column
                ' aliases above, which gives the item field names in the payload.
                PObj.items = Dttbl2
            End If

            Dim API As New AplUpdate
            ' The post sits outside the If, so it also runs when no header was found, sending PObj
            ' with only its unset fields. The URL is the registry base plus "/purchaseorder".
            Dim OBJ As ReponseStock = JsonConvert.DeserializeObject(Of ReponseStock)(API.PostApI(getreg(_ProductName, "regFruitUrl") & "/purchaseorder", JsonConvert.SerializeObject(PObj)))
            sqlconn.Close()
            ' Status and message come from the deserialized service reply. Either way the user
            ' only sees a message box, and nothing in the database changes.
            If OBJ.Status Then
                XtraMessageBox.Show(OBJ.message, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show(OBJ.message, "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If



        Catch ex As Exception
            XtraMessageBox.Show("Some Error Occur", "Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== UPLAOD PURCHASE ORDER FUNCTION ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function
    ''' <summary>
    ''' Save button. It first rejects an Order_ID already used by this company, then creates (and
    ''' uploads) or updates the order depending on G_Mode.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim DB As New DataClasses1DataContext()


        If G_Mode = "NewRow" Then
            ' When no order matches, FirstOrDefault gives Nothing and the check passes. VB
            ' compares a string with Nothing as an empty string, so a stored empty Order_ID also
            ' passes.
            If DB.Purchase_Invoice_Orders.Where(Function(i) i.Order_ID = txtOrderId.Text And i.Company_Code = _CompanyCode).Select(Function(i) i.Order_ID).FirstOrDefault <> Nothing Then
                Msg("Order ID Already Exist.Please Enter Other Order ID...!")
                txtOrderId.Focus()
                Exit Sub
            End If
        Else
            ' In edit mode the record whose id equals EditRecordID is left out of the duplicate
            ' check.
            If DB.Purchase_Invoice_Orders.Where(Function(i) i.Order_ID = txtOrderId.Text And i.Company_Code = _CompanyCode And i.id <> EditRecordID).Select(Function(i) i.Order_ID).FirstOrDefault <> Nothing Then
                Msg("Order ID Already Exist.Please Enter Other order ID...!")
                txtOrderId.Focus()
                Exit Sub
            End If
        End If
        If G_Mode.ToString = "NewRow" Then
            ' The order matters: the upload looks up the header that Insertdata just committed, by
            ' the same txtOrderId text. If Insertdata leaves early on a validation message, the
            ' upload still runs.
            Insertdata()
            UploadPurchaseOrder()

        Else
            ' Edits are saved locally only. No upload is sent for them.
            UpdateData()

        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception

            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi SimpleButton2.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Sets each row's order quantity to that row's TodaySales, for example a row that sold 5 gets
    ''' 5. A copy is read so the source values are not affected by the writes. Row indexes line up
    ''' because Copy keeps row order.
    ''' </summary>
    Private Sub BtnSameValue_Click(sender As Object, e As EventArgs) Handles BtnSameValue.Click
        Try
            Dim CopySource As DataTable = dtDetail.Copy()
            For index As Integer = 0 To CopySource.Rows.Count - 1
                dtDetail.Rows(index)("Price") = CopySource.Rows(index)("TodaySales")
            Next
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmMultiPrice_Set BtnSameValue.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Sets each order quantity to TodaySales minus CurrentInventory, for example 5 sold and 6 in
    ''' stock gives -1. Negative results are kept, and Insertdata saves them because it only drops
    ''' zeros.
    ''' </summary>
    Private Sub BtnMinus_Click(sender As Object, e As EventArgs) Handles BtnMinus.Click
        Try
            Dim CopySource As DataTable = dtDetail.Copy()
            For index As Integer = 0 To CopySource.Rows.Count - 1
                dtDetail.Rows(index)("Price") = Convert.ToDouble(CopySource.Rows(index)("TodaySales")) - Convert.ToDouble(CopySource.Rows(index)("CurrentInventory"))
            Next
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmMultiPrice_Set BtnMinus.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Working table behind the grid. Load replaces this initial empty table with the one from
    ''' PayDetailTable, and every other handler reads or rewrites the same instance.
    ''' </summary>
    Dim dtDetail As DataTable = New DataTable

    ''' <summary>
    ''' Creates the header and its lines from the new grid rows. It needs an order id and a
    ''' supplier, and it closes the form at the end whether or not anything was written. Errors are
    ''' logged and shown through ErrorMessage.
    ''' </summary>
    Public Sub Insertdata()
        Try

            If txtOrderId.Text = "" Then
                XtraMessageBox.Show("Frist Enter Order ID...!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If txtSupplierName.Text = "" Then
                XtraMessageBox.Show("Frist Select Supplier Name...!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim DB As New DataClasses1DataContext()
            Dim dtPaymentINVItems = dtDetail.Copy()
            ' Keeps only unsaved rows (ID 0) that have a non-zero quantity, on a copy, so the grid
            ' is not filtered.
            dtPaymentINVItems.DefaultView.RowFilter = "ID = 0 and Price <> 0"
            dtPaymentINVItems = dtPaymentINVItems.DefaultView.ToTable
            Dim TblDetail = Me.DetailDataTable()
            If dtPaymentINVItems.Rows.Count > 0 Then
                For Each dr As DataRow In dtPaymentINVItems.Rows
                    ' An item that no longer exists for this company is skipped without notice, so
                    ' its quantity is not saved.
                    Dim item = DB.linqItems.Where(Function(cust) cust.Company_Code = _CompanyCode And cust.id = Val(dr("Item_ID"))).OrderByDescending(Function(cust) cust.id).FirstOrDefault
                    If item IsNot Nothing Then
                        Dim DR1 As DataRow = TblDetail.NewRow
                        DR1("Item") = Convert.ToString(dr("Item_ID"))
                        DR1("Type") = Convert.ToString(item.Type)
                        DR1("HSN_SAC") = Convert.ToString(item.HSN_SAC)
                        ' The grid's "Price" cell becomes the line Quantity and the multiplier in
                        ' every amount below.
                        DR1("Quantity") = Val(dr("Price"))
                        Dim taxableValue As Double = 0
                        ' For a tax-inclusive purchase price, the rate is the price with IGST
                        ' taken out. For example, price 118 with IGST 18 gives rate 100. With
                        ' quantity 5 and discount 2 per unit, the taxable value is 100*5 - 2*5 =
                        ' 490.
                        If item.Purchase_Include_Tax = True Then
                            Dim BasicPrice = Convert.ToDouble(item.Purchase_Price)
                            Dim TaxPercent = item.IGST / 100
                            Dim DivideBy = 1 + TaxPercent
                            Dim BasicVal As Double = BasicPrice / DivideBy
                            DR1("_1_Rate") = Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100)) : DR1("Taxable_Values") = (Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100))) * Val(dr("Price")) - (item.Discount * Val(dr("Price")))
                            taxableValue = (Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100))) * Val(dr("Price")) - (item.Discount * Val(dr("Price")))

                        Else
                            Dim BasicPrice = Convert.ToDouble(item.Purchase_Price)
                            ' For an exclusive price, the price is the rate. For example, price
                            ' 100, quantity 5 and discount 2 give taxable value 500 - 10 = 490.
                            DR1("_1_Rate") = Convert.ToDouble(item.Purchase_Price) : DR1("Taxable_Values") = (Convert.ToDouble(item.Purchase_Price) * Val(dr("Price"))) - (item.Discount * Val(dr("Price")))
                            taxableValue = (Convert.ToDouble(item.Purchase_Price) * Val(dr("Price"))) - (item.Discount * Val(dr("Price")))
                        End If

                        DR1("_1_Discount") = item.Discount
                        DR1("Total_Discount") = item.Discount * Val(dr("Price"))
                        DR1("SGST") = item.SGST : DR1("SGST_Amt_") = (taxableValue * item.SGST / 100)
                        DR1("CGST") = item.CGST : DR1("CGST_Amt_") = (taxableValue * item.CGST / 100)
                        DR1("CESS") = item.CESS : DR1("CESS_Amt_") = (taxableValue * item.CESS / 100)
                        ' SGST, CGST and CESS are percentages of the taxable value, while IGST
                        ' only appears in the inclusive-price split. With 490 at SGST 9, CGST 9
                        ' and CESS 0, the tax is 44.1 + 44.1 = 88.2 and the line total is 578.2.
                        Dim taxTotal As Double = Convert.ToDouble(taxableValue * item.CGST / 100) + Convert.ToDouble(taxableValue * item.SGST / 100) + Convert.ToDouble(taxableValue * item.CESS / 100)

                        DR1("Total_Amt_") = taxableValue + taxTotal
                        DR1("Company_Code") = _CompanyCode
                        TblDetail.Rows.Add(DR1)

                    End If
                Next
                Dim objPurchase_Invoice_Order As New Purchase_Invoice_Order
                With objPurchase_Invoice_Order
                    .Invoice_Date = Now
                    .Due_Date = Now
                    .Vendor_Name = txtSupplierName.EditValue
                    .GST_Tin = ""
                    .Advance = ""
                    .Order_ID = txtOrderId.Text
                    ' The header totals are sums over the staging rows. If every filtered row was
                    ' skipped, SUM over no rows returns DBNull, the conversion throws, and control
                    ' goes to the Catch.
                    .Total_Invoice = Convert.ToDouble(TblDetail.Compute("SUM(Total_Amt_)", String.Empty))
                    .Total_Discount = Convert.ToDouble(TblDetail.Compute("SUM(Total_Discount)", String.Empty))
                    .Total_Taxable = Convert.ToDouble(TblDetail.Compute("SUM(Taxable_Values)", String.Empty))
                    .Total_Tax = Convert.ToDouble(TblDetail.Compute("SUM(SGST_Amt_)", String.Empty)) + Convert.ToDouble(TblDetail.Compute("SUM(CGST_Amt_)", String.Empty)) + Convert.ToDouble(TblDetail.Compute("SUM(CESS_Amt_)", String.Empty))
                    .Total_IGST = Convert.ToDouble(0)
                    .Total_CGST = Convert.ToDouble(TblDetail.Compute("SUM(CGST_Amt_)", String.Empty))
                    .Total_CESS = Convert.ToDouble(TblDetail.Compute("SUM(CESS_Amt_)", String.Empty))
                    .Total_SGST = Convert.ToDouble(TblDetail.Compute("SUM(SGST_Amt_)", String.Empty))
                    .Grand_Total = Convert.ToDouble(TblDetail.Compute("SUM(Total_Amt_)", String.Empty))
                    ' The company code comes from the first staging row, which always holds
                    ' _CompanyCode.
                    .Company_Code = TblDetail.Rows(0)("Company_Code")
                    Dim monthNames As String() = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
                    ' Now.Month runs from 1 to 12, so subtracting 1 gives the array index. For
                    ' example, month 3 gives index 2, "March".
                    .Month = monthNames(Now.Month - 1)
                    .Year = Now.Year
                    .User_ID = _UserName
                    .Counter_Name = GblCounterName
                End With
                DB.Purchase_Invoice_Orders.InsertOnSubmit(objPurchase_Invoice_Order)
                ' The header is committed on its own, before any line, so its generated id can be
                ' read back.
                DB.SubmitChanges()

            End If


            ' The header is read back by Order_ID and company. If no header was inserted because
            ' no rows qualified, any existing order with that Order_ID is found instead, but
            ' TblDetail is then empty and no lines are added.
            Dim Invoice_ID As Integer = DB.Purchase_Invoice_Orders.Where(Function(i) i.Order_ID = txtOrderId.Text And i.Company_Code = _CompanyCode).Select(Function(i) i.id).FirstOrDefault


            ' An Integer compared with Nothing is compared with 0, so 0 means no header was found.
            If Invoice_ID <> Nothing Then
                For Each dr As DataRow In TblDetail.Rows
                    Dim ListRow As New Purchase_Invoice_Order_List
                    With ListRow
                        .Item = Convert.ToString(dr("Item"))
                        .Type = Convert.ToString(dr("Type"))
                        .HSN_SAC = Convert.ToString(dr("HSN_SAC"))
                        ._1_Rate = Convert.ToDouble(dr("_1_Rate"))
                        .Taxable_Values = Convert.ToDouble(dr("Taxable_Values"))
                        ._1_Discount = Convert.ToDouble(dr("_1_Discount"))
                        .Total_Discount = Convert.ToDouble(dr("Total_Discount"))
                        .SGST = Convert.ToDouble(dr("SGST"))
                        .SGST_Amt_ = Convert.ToDouble(dr("SGST_Amt_"))
                        .CGST = Convert.ToDouble(dr("CGST"))
                        .CGST_Amt_ = Convert.ToDouble(dr("CGST_Amt_"))
                        .IGST = 0
                        .IGST_Amt_ = 0
                        .CESS = Convert.ToDouble(dr("CESS"))
                        .CESS_Amt_ = Convert.ToDouble(dr("CESS_Amt_"))
                        .Total_Amt_ = Convert.ToDouble(dr("Total_Amt_"))
                        ' The stored quantity is an Integer. Convert.ToInt32 rounds to the nearest
                        ' whole number and sends halves to the even one, so 2.5 becomes 2.
                        .Quantity = Convert.ToInt32(dr("Quantity"))
                        .Company_Code = Convert.ToInt32(dr("Company_Code"))
                        .Order_Id = Invoice_ID

                        DB.Purchase_Invoice_Order_Lists.InsertOnSubmit(ListRow)
                        ' Each line is committed separately, so if a later line fails, the header
                        ' and the earlier lines stay saved.
                        DB.SubmitChanges()
                    End With
                Next
            End If
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi SimpleButton1.click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes and overwrites the totals of saved lines (ID not 0) and then of their header
    ''' G_PID, with the same formulas as Insertdata. Zero quantities are not filtered out here, so
    ''' they are saved as zero-amount lines. It closes the form at the end, and errors are logged
    ''' and shown.
    ''' </summary>
    Public Sub UpdateData()
        Try

            Dim DB As New DataClasses1DataContext()


            Dim dtPaymentINVItems = dtDetail.Copy()
            ' Only rows loaded from saved lines carry a non-zero ID.
            dtPaymentINVItems.DefaultView.RowFilter = "ID <> 0 "
            dtPaymentINVItems = dtPaymentINVItems.DefaultView.ToTable
            Dim TblDetail = Me.DetailDataTable()

            If dtPaymentINVItems.Rows.Count > 0 Then

                For Each dr As DataRow In dtPaymentINVItems.Rows
                    Dim item = DB.linqItems.Where(Function(cust) cust.Company_Code = _CompanyCode And cust.id = Val(dr("Item_ID"))).OrderByDescending(Function(cust) cust.id).FirstOrDefault
                    If item IsNot Nothing Then
                        Dim DR1 As DataRow = TblDetail.NewRow
                        DR1("Item") = Convert.ToString(dr("Item_ID"))
                        DR1("Type") = Convert.ToString(item.Type)
                        DR1("HSN_SAC") = Convert.ToString(item.HSN_SAC)
                        DR1("Quantity") = Val(dr("Price"))
                        Dim taxableValue As Double = 0
                        If item.Purchase_Include_Tax = True Then
                            Dim BasicPrice = Convert.ToDouble(item.Purchase_Price)
                            Dim TaxPercent = item.IGST / 100
                            Dim DivideBy = 1 + TaxPercent
                            Dim BasicVal As Double = BasicPrice / DivideBy
                            DR1("_1_Rate") = Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100)) : DR1("Taxable_Values") = (Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100))) * Val(dr("Price")) - (item.Discount * Val(dr("Price")))
                            taxableValue = (Convert.ToDouble(item.Purchase_Price) / (1 + (item.IGST / 100))) * Val(dr("Price")) - (item.Discount * Val(dr("Price")))

                        Else
                            Dim BasicPrice = Convert.ToDouble(item.Purchase_Price)
                            DR1("_1_Rate") = Convert.ToDouble(item.Purchase_Price) : DR1("Taxable_Values") = (Convert.ToDouble(item.Purchase_Price) * Val(dr("Price"))) - (item.Discount * Val(dr("Price")))
                            taxableValue = (Convert.ToDouble(item.Purchase_Price) * Val(dr("Price"))) - (item.Discount * Val(dr("Price")))
                        End If

                        DR1("_1_Discount") = item.Discount
                        DR1("Total_Discount") = item.Discount * Val(dr("Price"))
                        DR1("SGST") = item.SGST : DR1("SGST_Amt_") = (taxableValue * item.SGST / 100)
                        DR1("CGST") = item.CGST : DR1("CGST_Amt_") = (taxableValue * item.CGST / 100)
                        DR1("CESS") = item.CESS : DR1("CESS_Amt_") = (taxableValue * item.CESS / 100)
                        Dim taxTotal As Double = Convert.ToDouble(taxableValue * item.CGST / 100) + Convert.ToDouble(taxableValue * item.SGST / 100) + Convert.ToDouble(taxableValue * item.CESS / 100)

                        DR1("Total_Amt_") = taxableValue + taxTotal
                        DR1("Company_Code") = _CompanyCode
                        TblDetail.Rows.Add(DR1)

                    End If
                Next
                ' ToList(0) throws when no header matches G_PID for this company, which ends in
                ' the Catch.
                Dim objPurchase_Invoice_Order As Purchase_Invoice_Order = DB.Purchase_Invoice_Orders.Where(Function(i) i.Company_Code = _CompanyCode And i.id = G_PID).ToList(0)
                With objPurchase_Invoice_Order
                    .GST_Tin = ""
                    .Advance = ""
                    .Total_Invoice = Convert.ToDouble(TblDetail.Compute("SUM(Total_Amt_)", String.Empty))
                    .Total_Discount = Convert.ToDouble(TblDetail.Compute("SUM(Total_Discount)", String.Empty))
                    .Total_Taxable = Convert.ToDouble(TblDetail.Compute("SUM(Taxable_Values)", String.Empty))
                    .Total_Tax = Convert.ToDouble(TblDetail.Compute("SUM(SGST_Amt_)", String.Empty)) + Convert.ToDouble(TblDetail.Compute("SUM(CGST_Amt_)", String.Empty)) + Convert.ToDouble(TblDetail.Compute("SUM(CESS_Amt_)", String.Empty))
                    .Total_IGST = Convert.ToDouble(0)
                    .Total_CGST = Convert.ToDouble(TblDetail.Compute("SUM(CGST_Amt_)", String.Empty))
                    .Total_CESS = Convert.ToDouble(TblDetail.Compute("SUM(CESS_Amt_)", String.Empty))
                    .Total_SGST = Convert.ToDouble(TblDetail.Compute("SUM(SGST_Amt_)", String.Empty))
                    .Grand_Total = Convert.ToDouble(TblDetail.Compute("SUM(Total_Amt_)", String.Empty))
                    .Company_Code = TblDetail.Rows(0)("Company_Code")
                    .User_ID = _UserName
                    .Counter_Name = GblCounterName
                End With
                ' Any failure of this header save is ignored, and the line updates below still
                ' run.
                Try
                    DB.SubmitChanges()

                Catch
                End Try

                For Each dr As DataRow In TblDetail.Rows
                    ' A line is matched by company, item id text and G_PID, and the first match is
                    ' taken. ToList(0) throws when none exists, and the remaining lines are not
                    ' updated.
                    Dim ListRow As Purchase_Invoice_Order_List = DB.Purchase_Invoice_Order_Lists.Where(Function(i) i.Company_Code = _CompanyCode And i.Item = dr("Item").ToString And i.Order_Id = G_PID).ToList(0)
                    With ListRow
                        .Item = Convert.ToString(dr("Item"))
                        .Type = Convert.ToString(dr("Type"))
                        .HSN_SAC = Convert.ToString(dr("HSN_SAC"))
                        ._1_Rate = Convert.ToDouble(dr("_1_Rate"))
                        .Taxable_Values = Convert.ToDouble(dr("Taxable_Values"))
                        ._1_Discount = Convert.ToDouble(dr("_1_Discount"))
                        .Total_Discount = Convert.ToDouble(dr("Total_Discount"))
                        .SGST = Convert.ToDouble(dr("SGST"))
                        .SGST_Amt_ = Convert.ToDouble(dr("SGST_Amt_"))
                        .CGST = Convert.ToDouble(dr("CGST"))
                        .CGST_Amt_ = Convert.ToDouble(dr("CGST_Amt_"))
                        .IGST = 0
                        .IGST_Amt_ = 0
                        .CESS = Convert.ToDouble(dr("CESS"))
                        .CESS_Amt_ = Convert.ToDouble(dr("CESS_Amt_"))
                        .Total_Amt_ = Convert.ToDouble(dr("Total_Amt_"))
                        .Quantity = Convert.ToInt32(dr("Quantity"))
                        .Company_Code = Convert.ToInt32(dr("Company_Code"))
                        DB.SubmitChanges()


                    End With
                Next
            End If
            ' The form is closed even when no saved row was present and nothing was written.
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi Update" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
End Class
