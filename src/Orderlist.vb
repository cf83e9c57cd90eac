' Turns one web-service order into a local sale invoice and shows the list of orders in a grid run
' from a ribbon page. SaveBilled reads the selected order's lines as JSON and matches each line to
' a local item by barcode. It fills a DetailDataTable with priced and taxed rows, then passes that
' table and the new invoice number to saveinventory, Linq_Management_ForNew, Save_StaffMaster and
' Save_PaymentOption before it writes the invoice header and its item rows. The business ledger
' and the company's receipt counter are shared by those steps, so their call order matters. Load
' builds the ribbon with CreateOwnPage and fills the grid through refresh, which SaveBilled also
' calls when it finishes.
Imports Newtonsoft.Json
Imports System.IO
Imports System.Text

''' <summary>
''' The methods read the class's grid (GridView1, GridControl1) and globals such as _CompanyCode,
''' _UserName, GblCounterName, _NewSalePrefix, _NewReceiptPrefix and _InvoiceLength directly instead
''' of taking them as parameters, so those must be set before any billing runs.
''' </summary>
Public Class Orderlist

    ''' <summary>
    ''' Builds the empty schema for one invoice line. SaveBilled fills it, saveinventory reads Item
    ''' and Quantity from it, and the item-list insert reads every column back by these exact names,
    ''' so renaming a column here means changing all three.
    ''' </summary>
    Public Function DetailDataTable() As DataTable
        ' Items are looked up by number elsewhere, yet Item is a String column, so saveinventory
        ' converts it back to Integer when it reads it.
        Dim dtt As DataTable = New DataTable
        dtt.Columns.Add("Item", GetType(String))
        dtt.Columns.Add("Type", GetType(String))
        dtt.Columns.Add("HSN_SAC", GetType(String))
        ' Saving holds the item's plain Selling_Price, copied unchanged into
        ' Sale_Invoice_Item_List.saving.
        dtt.Columns.Add("Saving", GetType(Double))
        dtt.Columns.Add("_1_Rate", GetType(Double))
        ' stablerate is the pre-tax unit price before any discount: Selling_Price divided by (1 +
        ' IGST/100) for tax-inclusive items, or Selling_Price itself otherwise.
        dtt.Columns.Add("stablerate", GetType(Double))
        dtt.Columns.Add("Taxable_Values", GetType(Double))
        dtt.Columns.Add("_1_Discount", GetType(Double))
        dtt.Columns.Add("Total_Discount", GetType(Double))
        dtt.Columns.Add("SGST", GetType(Double))
        dtt.Columns.Add("SGST_Amt_", GetType(Double))
        dtt.Columns.Add("CGST", GetType(Double))
        dtt.Columns.Add("CGST_Amt_", GetType(Double))
        dtt.Columns.Add("CESS", GetType(Double))
        dtt.Columns.Add("CESS_Amt_", GetType(Double))
        dtt.Columns.Add("Total_Amt_", GetType(Double))
        dtt.Columns.Add("mesure", GetType(String))
        ' Boolean column that takes the item's AskWeight flag as it is.
        dtt.Columns.Add("weightfrommachine", GetType(Boolean))
        dtt.Columns.Add("posweight", GetType(String))
        dtt.Columns.Add("WithoutGSTRate_New", GetType(Double))
        dtt.Columns.Add("withoutGSTTotal", GetType(Double))
        dtt.Columns.Add("GSTDiscount", GetType(Double))
        dtt.Columns.Add("B2cTaxable", GetType(Double))
        dtt.Columns.Add("Quantity", GetType(Double))
        ' Integer column; the invoice header later takes its Company_Code from the first row of
        ' this table.
        dtt.Columns.Add("Company_Code", GetType(Integer))
        Return dtt
    End Function
    ''' <summary>
    ''' Bills the order selected in GridView1. Its steps are: stop if it is already billed, fetch
    ''' its lines, number the invoice, price every line into a DataTable, post stock, ledger, staff
    ''' and payment records, advance the company counters, insert the header and the item rows, and
    ''' finally send billingstatus=1 for the order and reload the list.
    ''' </summary>
    Public Function SaveBilled()
        ' Guard against billing the same order twice: a row whose billing-status column equals 1
        ' only shows a message and nothing is written.
        If GetRowValue(GridView1, Colbillingstatus) = 1 Then
            Msg("Already Billed!!!")
            Exit Function
        End If

        Dim dbContextt As New DataClasses1DataContext
        Dim orderapi As New AplUpdate
        ' The response text of the orderdetaillist call for the selected order_id is deserialized
        ' into an array of order lines; the base URL comes from the "regFruitUrl" setting.
        Dim Value2 = JsonConvert.DeserializeObject(Of OrderListDetail())(orderapi.GetApi(getreg(_ProductName, "regFruitUrl") & "/orderdetaillist?order_id=" & GetRowValue(GridView1, Colorder_id)))
        ' With no lines, all local writes are skipped, but the status update and refresh at the
        ' end still run.
        If Value2.Length > 0 Then
            Dim SaveInvoice As String
            ' The newest invoice for this company (highest id) supplies the last number used; an
            ' empty table gives Nothing.
            Dim TableName As Sale_Invoice = (From i In dbContextt.Sale_Invoices _
                                             Where i.Company_Code = _CompanyCode _
                                             Order By i.id Descending _
                                             Select i).FirstOrDefault

            ' Builds a custom numeric format of _InvoiceLength zeros; with a length of 4 the
            ' format is "{0:0000}", so 7 becomes "0007".
            Dim sb As New StringBuilder
            Dim k As Integer
            For k = 1 To _InvoiceLength
                sb.Append("0")
            Next

            Dim Invoicepostfix As String

            If TableName IsNot Nothing Then
                ' Strips the sale prefix and keeps the numeric tail, so the prior Invoice_ID must
                ' start with the current _NewSalePrefix. For example prefix P and last ID P0006
                ' give tail "0006", and the next ID is P0007.
                Invoicepostfix = TableName.Invoice_ID.Substring(_NewSalePrefix.Length)
                SaveInvoice = _NewSalePrefix & String.Format("{0:" & sb.ToString() & "}", CDbl(Invoicepostfix.ToString) + 1)
            Else
                ' The company's first invoice is number 1; New Sale Last below then stores 1.
                SaveInvoice = _NewSalePrefix & String.Format("{0:" & sb.ToString() & "}", 1)
            End If
            'Business
            Dim BusinessTable As Integer = (From i In dbContextt.linqBusinesses _
                                            Where (i.User_Name = "Visitor") And (i.Business_Name = "Visitor") And (i.Company_Code = _CompanyCode) _
                                          Select i.id).FirstOrDefault
            Dim dtSaleMan As DataTable = New DataTable
            ' linqdb is a second data context, used for the item lookups and later for the invoice
            ' and item-list inserts.
            Dim linqdb As New DataClasses1DataContext
            dtSaleMan = DetailDataTable()
            For Each bto As OrderListDetail In Value2
                ' Matches by numeric value, so an itemcode of "00123" finds an item whose
                ' SKU_Barcode is "123". Val takes the leading number of the text, and when several
                ' items match, the newest id wins.
                Dim Itemq As linqItem = (From cust In linqdb.linqItems _
                                   Where CBool(CDbl(cust.SKU_Barcode) = (Val(bto.itemcode))) And (cust.Company_Code = _CompanyCode) _
                                   Order By cust.id Descending _
                                   Select cust).FirstOrDefault
                ' Order lines with no matching item are dropped silently and add nothing to the
                ' invoice totals or stock.
                If Itemq IsNot Nothing Then
                    Dim dr As DataRow = dtSaleMan.NewRow()


                    dr("Item") = Convert.ToString(Itemq.id)
                    dr("Type") = Convert.ToString(Itemq.Type)
                    dr("HSN_SAC") = Convert.ToString(Itemq.HSN_SAC)
                    dr("Saving") = Convert.ToDouble(Itemq.Selling_Price)

                    Dim ratesales As Double = CDbl(0)
                    Dim rateias As Double = CDbl(0)
                    ' For tax-inclusive prices the per-unit rate is backed out with IGST.
                    ' Selling_Price 118 and IGST 18 give CalculateRate 1.18 and _1_Rate 100.
                    If Itemq.Sell_Include_Tax = True Then

                        Dim ratesalesInclude As Double = Convert.ToDouble(Itemq.Selling_Price)
                        Dim CalculateRate As Double = Itemq.IGST / 100
                        CalculateRate = 1 + CalculateRate

                        Dim stablerate = Convert.ToDouble(Itemq.Selling_Price)
                        Dim CalculateRatestable As Double = Itemq.IGST / 100
                        CalculateRatestable = 1 + CalculateRatestable

                        ratesales = ratesalesInclude / CalculateRate
                        dr("_1_Rate") = ratesalesInclude / CalculateRate
                        dr("stablerate") = stablerate / CalculateRatestable
                        ' Taxable value is rate times quantity minus per-unit discount times
                        ' quantity: rate 100, baseqty 2 and Discount 5 give 200 - 10 = 190.
                        ' rateias keeps the same figure for the tax amounts below.
                        dr("Taxable_Values") = CDbl(ratesalesInclude) / CalculateRate * Val(bto.baseqty) - Itemq.Discount * Val(bto.baseqty)
                        rateias = CDbl(ratesalesInclude) / CalculateRate * Val(bto.baseqty) - Itemq.Discount * Val(bto.baseqty)
                    Else
                        ' Tax-exclusive items use Selling_Price directly as the unit rate, and the
                        ' taxable value follows the same rate × qty − discount × qty rule.
                        ratesales = Convert.ToDouble(Itemq.Selling_Price)
                        dr("_1_Rate") = Convert.ToDouble(Itemq.Selling_Price)
                        Dim stablerate = Convert.ToDouble(Itemq.Selling_Price)
                        dr("stablerate") = stablerate
                        dr("Taxable_Values") = Convert.ToDouble(Itemq.Selling_Price) * Val(bto.baseqty) - Itemq.Discount * Val(bto.baseqty)
                        rateias = Convert.ToDouble(Itemq.Selling_Price) * Val(bto.baseqty) - Itemq.Discount * Val(bto.baseqty)
                    End If
                    dr("_1_Discount") = Itemq.Discount


                    dr("Total_Discount") = Itemq.Discount * (Val(bto.baseqty))
                    dr("SGST") = Itemq.SGST
                    ' Each tax amount is its percentage of the discounted taxable value rateias:
                    ' 190 at SGST 9 gives 17.1.
                    dr("SGST_Amt_") = (rateias * Itemq.SGST) / 100
                    dr("CGST") = Itemq.CGST

                    dr("CGST_Amt_") = (rateias * Itemq.CGST) / 100
                    dr("CESS") = Itemq.CESS
                    dr("CESS_Amt_") = (rateias * Itemq.CESS) / 100

                    ' Sums CGST, SGST and CESS on rateias. With 9, 9 and 0 on 190 that is 34.2, so
                    ' Total_Amt_ becomes 224.2, the figure summed for every header total and
                    ' ledger amount.
                    Dim totalSA As Double = Convert.ToDouble((rateias * Itemq.CGST) / 100) + Convert.ToDouble((rateias * Itemq.SGST) / 100) + Convert.ToDouble((rateias * Itemq.CESS) / 100)
                    dr("Total_Amt_") = CDbl(rateias) + CDbl(totalSA)
                    dr("mesure") = Convert.ToString(Itemq.Measure)
                    dr("weightfrommachine") = Itemq.AskWeight
                    ' Display text made of the raw baseqty followed by a space and the item's
                    ' Measure.
                    dr("posweight") = ((bto.baseqty.ToString) + " " + Convert.ToString(Itemq.Measure))


                    ' amount repeats the taxable formula with ratesales, the pre-tax rate for
                    ' inclusive items, so it equals rateias.
                    Dim amount = Val(bto.baseqty) * ratesales - Itemq.Discount * Val(bto.baseqty)
                    'change gst discount
                    Dim GSTDiscount As Double?
                    ' TotalTax becomes 1 + (CGST + SGST + CESS)/100, for example 1.18 for 9 + 9 +
                    ' 0. It is also the divisor for B2cTaxable below.
                    Dim TotalTax = Itemq.CGST + Itemq.SGST + Itemq.CESS
                    TotalTax = TotalTax / 100
                    TotalTax = TotalTax + 1
                    Dim withoutgst = amount / TotalTax

                    ' GSTDiscount is the undiscounted line value minus amount stripped of tax: 200
                    ' - 190/1.18 ≈ 200 - 161.02 = 38.98 in the running example.
                    GSTDiscount = (ratesales * Val(bto.baseqty)) - withoutgst

                    dr("GSTDiscount") = GSTDiscount
                    dr("WithoutGSTRate_New") = Convert.ToDouble(Itemq.Selling_Price)
                    ' Uses the raw Selling_Price even for inclusive items: 118 × 2 - 10 = 226.
                    ' B2cTaxable then divides that by TotalTax, 226 / 1.18 ≈ 191.53.
                    dr("withoutGSTTotal") = Convert.ToDouble(Convert.ToDouble(Itemq.Selling_Price) * Val(bto.baseqty)) - Itemq.Discount * Val(bto.baseqty)
                    dr("B2cTaxable") = (Convert.ToDouble(Convert.ToDouble(Itemq.Selling_Price) * Val(bto.baseqty)) - Itemq.Discount * Val(bto.baseqty)) / TotalTax
                    dr("Quantity") = Val(bto.baseqty)
                    dr("Company_Code") = _CompanyCode
                    dtSaleMan.Rows.Add(dr)
                End If
            Next
            ' Stock Management
            saveinventory(dtSaleMan, SaveInvoice, _CompanyCode)
            ' Project Management
            Linq_Management_ForNew(Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)), Convert.ToInt32(BusinessTable), SaveInvoice, _CompanyCode)
            ' Staff Master Add
            Save_StaffMaster(Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)), SaveInvoice, _CompanyCode)
            ' Staff Master End

            ' Payment Option
            Save_PaymentOption(Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)), SaveInvoice, Convert.ToInt32(BusinessTable), _CompanyCode)
            ' Payment Option

            Try
                ' This block runs after Save_PaymentOption has already built its receipt number
                ' from New_ceiptLasRet + 1, so incrementing the stored value here keeps the next
                ' receipt one higher. Reordering these steps would reuse a receipt number.
                Dim db As New DataClasses1DataContext
                ' Takes the first Company row whose id equals _CompanyCode; if none exists,
                ' indexing (0) throws and the catch below discards it.
                Dim BalanceCode = (From cust In db.Companies _
                                   Where cust.id = CDbl(_CompanyCode.ToString) _
                                   Select cust).ToList()(0)
                ' Stores the numeric tail plus one, so tail "0006" stores 7, matching the number
                ' just issued. Any exception in this block is discarded and the invoice is still
                ' written.
                BalanceCode.New_Sale_Last = CInt(CDbl(Invoicepostfix) + 1)
                BalanceCode.New_ceiptLasRet = BalanceCode.New_ceiptLasRet + 1
                db.SubmitChanges()
            Catch ex As Exception

            End Try

            ' Header totals are column sums of the detail table. Total_Tax is SGST + CGST + CESS,
            ' IGST is fixed at 0, and Month is picked from the array by DateTime.Now.Month - 1, so
            ' January maps to index 0.
            Dim InvoiceNewTable As New Sale_Invoice With {
                    .Invoice_Date = Now.Date,
                    .Due_Date = Now.Date,
                    .Invoice_ID = SaveInvoice,
                        .POSfinalpayment = Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)),
                        .Total_Invoice = Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)),
                        .Total_Discount = Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Discount)", String.Empty)),
                        .Total_Taxable = Convert.ToDouble(dtSaleMan.Compute("SUM(Taxable_Values)", String.Empty)),
                        .Total_Tax = Convert.ToDouble(dtSaleMan.Compute("SUM(SGST_Amt_)", String.Empty)) + Convert.ToDouble(dtSaleMan.Compute("SUM(CGST_Amt_)", String.Empty)) + Convert.ToDouble(dtSaleMan.Compute("SUM(CESS_Amt_)", String.Empty)),
                        .Total_IGST = CDbl(0),
                        .Total_CGST = Convert.ToDouble(dtSaleMan.Compute("SUM(CGST_Amt_)", String.Empty)),
                        .Total_CESS = Convert.ToDouble(dtSaleMan.Compute("SUM(CESS_Amt_)", String.Empty)),
                        .Total_SGST = Convert.ToDouble(dtSaleMan.Compute("SUM(SGST_Amt_)", String.Empty)),
                        .Grand_Total = Convert.ToDouble(dtSaleMan.Compute("SUM(Total_Amt_)", String.Empty)),
                        .Salesman_ID = CInt(0),
                        .Company_Code = dtSaleMan.Rows(0)("Company_Code"),
                        .Month = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}(DateTime.Now.Month - 1),
                        .Year = DateTime.Now.Year,
                        .User_ID = CInt(_UserName),
                        .Counter_Name = GblCounterName,
                        .IsUpload = CBool(False)
                        }

            ' BusinessTable is 0 when no "Visitor" business exists for the company (FirstOrDefault
            ' of an Integer), and then Business_Name stays unset.
            If BusinessTable <> 0 Then
                InvoiceNewTable.Business_Name = BusinessTable
            End If

            linqdb.Sale_Invoices.InsertOnSubmit(InvoiceNewTable)
            ' The header must be submitted before the item rows because they need its generated
            ' id.
            linqdb.SubmitChanges()


            'get the invoice id in sale invoice table
            Dim GSTInvNewTable As Integer = (From i In dbContextt.Sale_Invoices _
Where (i.Company_Code = _CompanyCode) And (i.Invoice_ID = SaveInvoice) _
Select i.id).FirstOrDefault


            'Bind Item Detail
            For Each bto As DataRow In dtSaleMan.Rows
                ' Builds one Sale_Invoice_Item_List per detail row, copying the computed columns
                ' and linking through Invoice_Code to the header id read back by Invoice_ID; IGST
                ' fields are always 0.
                Dim ItemSaleSub As New Sale_Invoice_Item_List With {
                 .Item = Convert.ToString(bto("Item")),
                 .Type = Convert.ToString(bto("Type")),
                 .HSN_SAC = Convert.ToString(bto("HSN_SAC")),
                 .saving = Convert.ToDouble(bto("Saving")),
                 ._1_Rate = Convert.ToDouble(bto("_1_Rate")),
                 .stablerate = Convert.ToDouble(bto("stablerate")),
                 .Taxable_Values = bto("Taxable_Values"),
                 ._1_Discount = bto("_1_Discount"),
                 .Total_Discount = bto("Total_Discount"),
                 .SGST = bto("SGST"),
                 .SGST_Amt_ = bto("SGST_Amt_"),
                 .CGST = bto("CGST"),
                 .CGST_Amt_ = bto("CGST_Amt_"),
                 .IGST = 0,
                 .IGST_Amt_ = 0,
                 .CESS = bto("CESS"),
                 .CESS_Amt_ = bto("CESS_Amt_"),
                 .Total_Amt_ = bto("Total_Amt_"),
                 .mesure = Convert.ToString(bto("mesure")),
                     .Salesman_ID = 0,
                      .weightfrommachine = bto("weightfrommachine"),
                       .posweight = bto("posweight"),
                        .GSTDiscount = bto("GSTDiscount"),
                             .WithoutGSTRate_New = Convert.ToDouble(bto("WithoutGSTRate_New")),
                            .withoutGSTTotal = Convert.ToDouble(bto("withoutGSTTotal")),
                            .B2cTaxable = Convert.ToDouble(bto("B2cTaxable")),
                  .Quantity = Val(bto("Quantity")),
                     .Company_Code = Val(bto("Company_Code")),
                   .Invoice_Code = GSTInvNewTable}
                linqdb.Sale_Invoice_Item_Lists.InsertOnSubmit(ItemSaleSub)
                ' Each item row is submitted on its own, so a failure part-way leaves the earlier
                ' rows and the header already saved.
                linqdb.SubmitChanges()
            Next
        End If
        ' Sends billingstatus=1 for the order and customer, with the company id from the
        ' "regFruitCompanyID" setting. The response text is passed to Msg, and this runs even when
        ' the order had no lines.
        Msg(orderapi.GetApi(getreg(_ProductName, "regFruitUrl") & "/updatebalancestatus?cust_id=" & GetRowValue(GridView1, cust_id) & "&company_id=" & getreg(_ProductName, "regFruitCompanyID") & "&order_id=" & GetRowValue(GridView1, Colorder_id) & "&billingstatus=1"))
        ' Reloads the order list so the billing status shown in the grid reflects the service's
        ' current data.
        refresh()
    End Function
    ''' <summary>
    ''' Appends a "BUY", "CR" row to the staff cash register for the current user. The opening
    ''' balance is the previous closing balance and the closing balance adds TotalAmt; errors are
    ''' written to the log file instead of being raised.
    ''' </summary>
    Public Sub Save_StaffMaster(TotalAmt As Double, Invoice_ID As String, company_ID As Integer)
        Try
            Dim dbContext As New DataClasses1DataContext
            ' Latest row for this user, company and counter; it supplies the running balance and
            ' Sift_No.
            Dim TableName = (From i In dbContext.Tbl_StaffMasters _
                                 Where (i.UserName = _UserName) And (i.Company_Code = company_ID) And (i.Billing_Counter = GblCounterName) _
                                 Order By i.ID Descending _
                                 Select i).FirstOrDefault

            Dim StaffBilling_Counter As String = ""
            ' Latest row for the company and counter from any user; it only drives the serial
            ' number, so Sr_No counts across users while balances are per user.
            Dim stfTableName = (From i In dbContext.Tbl_StaffMasters _
                                 Where (i.Company_Code = company_ID) And (i.Billing_Counter = GblCounterName) _
                                 Order By i.ID Descending _
                                 Select i).FirstOrDefault

            Dim linestr As String
            Dim strPath11 As String = Application.StartupPath
            ' Drops the build-output folder suffix so a run from bin\x86\Release reads
            ' BillingCounter.txt from the project folder; other start-up folders are left as they
            ' are.
            strPath11 = strPath11.Replace("\bin\x86\Release", "")
            Dim path11 As String = strPath11 & "\BillingCounter.txt"

            ' Only the first line of the file is used as the row's Billing_Counter; without the
            ' file it stays "". The lookups above still match on GblCounterName.
            If System.IO.File.Exists(strPath11 & "\BillingCounter.txt") = True Then

                Using reader As TextReader = New StreamReader(path11)

                    linestr = reader.ReadLine()
                    StaffBilling_Counter = linestr
                End Using
            End If

            ' With no earlier row for this user and counter, TableName is Nothing and the row opens
            ' at zero.
            Dim InvoiceNewTable As New Tbl_StaffMaster With {
                                  .Sr_No = If((stfTableName Is Nothing), 1, stfTableName.Sr_No + 1),
                                 .P_Date = DateTime.Now,
                                 .Billing_Counter = StaffBilling_Counter,
                                 .UserName = _UserName,
                                    .Type = "BUY",
                                    .Amount = Convert.ToDouble(TotalAmt),
                                    .Cr_Dr = "CR",
                                    .Opening_Amount = If(TableName Is Nothing, 0, Convert.ToDouble(TableName.Closing_Amount)),
                                    .Closing_Amount = If(TableName Is Nothing, 0, Convert.ToDouble(TableName.Closing_Amount)) + Convert.ToDouble(TotalAmt),
                                    .Sift_No = If(TableName Is Nothing, Nothing, TableName.Sift_No),
                                    .Remark = "",
                                    .Doc_No = Invoice_ID.ToString,
                            .Company_Code = company_ID}
            ' Example: a previous closing of 500 and TotalAmt 224.2 store opening 500 and closing
            ' 724.2.
            dbContext.Tbl_StaffMasters.InsertOnSubmit(InvoiceNewTable)
            dbContext.SubmitChanges()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "---Order List Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Records cash payment for the invoice: a CASH payment-option row, a credit on the business
    ''' ledger when one already exists, and a receipt numbered from the company's New_ceiptLasRet.
    ''' Errors go to the log file.
    ''' </summary>
    Public Sub Save_PaymentOption(TotalAmt As Double, Invoice_ID As String, BusinessId As Integer, company_ID As Integer)
        Try
            Dim dbContext As New DataClasses1DataContext
            ' Payment Option
            Dim paytype As New tblPaymentOption With {
                 .Company_Code = company_ID,
                 .User_ID = _UserName,
                 .Amount = Convert.ToDouble(TotalAmt),
                 .PayType = "CASH",
                 .Detail = "",
                 .Tra_ID = "",
                 .Invoice_ID = Invoice_ID.ToString,
                 .Counter_Name = GblCounterName}
            ' The payment row is committed before the ledger and receipt steps, so it stays saved
            ' even if a later step fails.
            dbContext.tblPaymentOptions.InsertOnSubmit(paytype)
            dbContext.SubmitChanges()
            ' Payment Option End

            If BusinessId.ToString <> "" Then
                ' Reads the business's latest ledger row after Linq_Management_ForNew has posted
                ' its debit, so this credit starts from the debited balance.
                Dim frmBusiCode As Business_Balance_Ledger = (From i In dbContext.Business_Balance_Ledgers _
                                                    Where (i.Identy = BusinessId) And (i.Company_Code = company_ID) _
                                                     Order By i.id Descending _
                                          Select i).FirstOrDefault
                ' A business with no earlier ledger row gets no ledger entry at all.
                If frmBusiCode IsNot Nothing Then
                    'Business Ledger
                    Dim ledgerEntry As New Business_Balance_Ledger With {
                .Date = DateTime.Now,
                .Type = "Sale Item",
                .Note = Convert.ToDouble(TotalAmt).ToString() + ("Ruppes Credit added"),
                .Doc_No = Invoice_ID.ToString,
                        .Company_Code = company_ID,
                           .Identy = BusinessId,
                .Credit = Convert.ToDouble(TotalAmt),
                .Closing_Balance = Convert.ToDouble(frmBusiCode.Closing_Balance) + Convert.ToDouble(Convert.ToDouble(TotalAmt))
                      }
                    dbContext.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                    dbContext.SubmitChanges()

                End If

                'Business Ledger End
            End If

            'Receipt
            Dim Receiptdd As New tblReceipt
            Dim sb As New StringBuilder
            Dim k As Integer
            Dim dbrep1 As New DataClasses1DataContext
            ' Reads the company's stored receipt counter; SaveBilled increments it only after this
            ' method returns.
            Dim LastCodeRet = (From cust In dbrep1.Companies _
                                       Where cust.id = Val(company_ID) _
                                       Select cust.New_ceiptLasRet).FirstOrDefault()
            For k = 1 To _InvoiceLength
                sb.Append("0")
            Next
            ' Receipt number is the receipt prefix plus counter + 1 padded to _InvoiceLength
            ' digits: stored 41 with length 4 gives prefix followed by 0042.
            Dim ReceiptInvoiceNo = _NewReceiptPrefix + String.Format("{0:" & sb.ToString() & "}", LastCodeRet + 1)
            Receiptdd.BusinessName = BusinessId
            Receiptdd.Date = DateTime.Now
            Receiptdd.Amount = Convert.ToDouble(TotalAmt)
            Receiptdd.PaymentMethod = "Cash"
            Receiptdd.CompanyCode = company_ID
            Receiptdd.ReceiptNumber = ReceiptInvoiceNo
            Receiptdd.Counter_Name = GblCounterName
            Receiptdd.User_ID = _UserName
            Receiptdd.Invoice_No = Invoice_ID.ToString
            dbContext.tblReceipts.InsertOnSubmit(Receiptdd)
            dbContext.SubmitChanges()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "---Order List Save_PaymentOption---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Posts a debit of TotalAmt to the business's ledger, lowering the closing balance by that
    ''' amount. It must run before Save_PaymentOption, whose credit is based on the row written
    ''' here; errors go to the log file.
    ''' </summary>
    Public Sub Linq_Management_ForNew(TotalAmt As Double, BusinessID As Integer, Invoice_ID As String, company_ID As Integer)
        Try
            'Project Management
            Dim dbContext As New DataClasses1DataContext
            ' Latest ledger row for the business and company; its Closing_Balance is the base for
            ' the new row.
            Dim BusiCode As Business_Balance_Ledger = (From i In dbContext.Business_Balance_Ledgers _
                                                       Where (i.Identy = Convert.ToInt32(BusinessID)) And (i.Company_Code = company_ID) _
                                            Order By i.id Descending _
                                  Select i).FirstOrDefault
            'Business Ledger
            If BusiCode IsNot Nothing Then
                ' New closing balance is the previous closing minus TotalAmt: 1000 and 224.2 give
                ' 775.8. Without a prior row nothing is posted.
                Dim ledgerEntry As New Business_Balance_Ledger With {
                .Date = DateTime.Now,
                .Type = "Sale Item",
                .Note = TotalAmt.ToString() + " Ruppes debit added",
                .Doc_No = Invoice_ID.ToString,
                        .Company_Code = company_ID,
                           .Identy = BusinessID,
                .Debit = TotalAmt,
                .Closing_Balance = Convert.ToDouble(BusiCode.Closing_Balance) + -TotalAmt
                      }
                dbContext.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                dbContext.SubmitChanges()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Order List Linq" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Reduces stock for each sold line, and for any item that has a production recipe also reduces
    ''' each component by quantity times the recipe Unit. Each change is a new inventory-ledger row
    ''' built from the item's latest row; errors go to the log file.
    ''' </summary>
    Public Sub saveinventory(dt As DataTable, Invoice_ID As String, company_ID As Integer)
        Try
            ' Inventory rows live behind a separate data context, NewsDBMLDataContext, while
            ' production data uses DataClasses1DataContext.
            Dim NewdbContext As New NewsDBMLDataContext

            For Each dr As DataRow In dt.Rows
                ' Converts the String Item column back to an item id; the detail table always
                ' stores the item's id there.
                Dim _ItemID As Integer = dr("Item")
                Dim qty As Double = CDbl(dr("Quantity"))

                ' Finds the item's latest ledger row by item alone, without a company filter, and
                ' takes Available from it.
                Dim linqinv As tblinventoryledger = (From i In NewdbContext.tblinventoryledgers _
                                                     Where i.Item = Val(_ItemID) _
                                                     Order By i.id Descending _
                                                     Select i).FirstOrDefault
                ' Items with no ledger row yet get no sale entry; their components are still
                ' handled below.
                If linqinv IsNot Nothing Then
                    Dim availablestock = linqinv.Available
                    Dim ledgerEntry As New tblinventoryledger With {
                     .Sold = Convert.ToDouble(qty),
                     .Available = Convert.ToDouble(availablestock) - Convert.ToDouble(qty),
                     .Date = Now(),
                     .Note = "<color=gray>" & Convert.ToDouble(qty).ToString() & " Item Sold",
                     .Type = "Sale",
                     .Doc_No = Invoice_ID.ToString,
                     .Item = Val(_ItemID),
                     .Counter_Name = GblCounterName,
                     .User_ID = _UserName
                 }
                    NewdbContext.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                    NewdbContext.SubmitChanges()
                End If

                'Matrial Inv
                Dim dbcontextnew2 As New DataClasses1DataContext
                ' The newest production master for the item in this company, if any, defines its
                ' components.
                Dim ProductionData = (From i In dbcontextnew2.Production_Masters _
                             Where (i.P_ItemID = Val(_ItemID)) And (i.Company_ID = company_ID) _
                                 Order By i.ID Descending _
    Select i).FirstOrDefault
                If ProductionData IsNot Nothing Then
                    ' AsEnumerable pulls the detail rows into memory and then filters by master ID
                    ' and company, so the whole table is read for each sold item that has a
                    ' recipe.
                    Dim details = dbcontextnew2.Production_Row_Details.AsEnumerable().Where(Function(i) (i.P_ItemID = Val(ProductionData.ID)) And (i.Company_ID = company_ID)).Select(Function(i) i)

                    If details IsNot Nothing Then
                        For Each ProductionDataRow As Production_Row_Detail In details


                            Dim linqinvMM As tblinventoryledger = (From i In NewdbContext.tblinventoryledgers _
                                                       Where i.Item = Val(ProductionDataRow.P_Row_ID) _
                                                       Order By i.id Descending _
                                                       Select i).FirstOrDefault
                            If linqinvMM IsNot Nothing Then
                                Dim availablestock = linqinvMM.Available

                                ' Component usage is qty × Unit: selling 2 of an item whose recipe
                                ' uses 0.5 of a component records Sold 1 and lowers Available by
                                ' 1.
                                Dim componentEntry As New tblinventoryledger With {
                                 .Sold = Convert.ToDouble(qty) * Convert.ToDouble(ProductionDataRow.Unit),
                                 .Available = Convert.ToDouble(availablestock) - Convert.ToDouble(qty) * Convert.ToDouble(ProductionDataRow.Unit),
                                 .Date = Now(),
                                 .Note = "<color=gray>" & (Convert.ToDouble(qty) * Convert.ToDouble(ProductionDataRow.Unit)).ToString() & " Item Sold",
                                 .Type = "Sale",
                                 .Doc_No = Invoice_ID.ToString,
                                 .Item = Val(ProductionDataRow.P_Row_ID),
                                 .Counter_Name = GblCounterName,
                                 .User_ID = _UserName
                             }
                                NewdbContext.tblinventoryledgers.InsertOnSubmit(componentEntry)
                                NewdbContext.SubmitChanges()
                            End If

                        Next
                    End If

                End If
            Next
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Order List Save Inventory" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Builds the order-list ribbon page inside a named category on the start-up ribbon. It has
    ''' Billed, Refresh, View and Additional groups, wires each button to grid or billing actions,
    ''' and then selects the page.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)
        HideAllHeader()
        Dim RibbonPageCategory1 As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        RibbonPageCategory1.AutoStretchPageHeaders = True
        RibbonPageCategory1.Name = CategoryCaptionAndName(1)

        Dim RibbonPage1 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))

        RibbonPage1.Name = PageCaptionAndName(1)
        ' Removes any existing category with the same Name first, so opening the page again
        ' replaces it instead of adding a duplicate.
        For Each item In Startup.RibbonControl1.TotalPageCategory.Collection
            If CType(item, DevExpress.XtraBars.Ribbon.RibbonPageCategory).Name = RibbonPageCategory1.Name Then
                Startup.RibbonControl1.PageCategories.Remove(item)
                Exit For
            End If
        Next
        RibbonPageCategory1.Pages.Add(RibbonPage1)
        Dim BarButtonItemOne As New DevExpress.XtraBars.BarButtonItem()
        ' Each bar item takes a fresh id from the ribbon's manager so ids do not clash with items
        ' already registered there.
        BarButtonItemOne.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItemOne.Caption = "Order Type"

        BarButtonItemOne.LargeGlyph = New Bitmap("Images\Version_32x32.png")

        ' The "Order Type" button runs SaveBilled on the currently selected grid row.
        AddHandler BarButtonItemOne.ItemClick, Sub(sender, e)
                                                   SaveBilled()
                                               End Sub
        Dim RibbonPageGroupOne As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Billed")
        RibbonPageGroupOne.ShowCaptionButton = False
        RibbonPageGroupOne.AllowTextClipping = False
        RibbonPageGroupOne.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemOne})
        Dim BarButtonItemEditDiamond As New DevExpress.XtraBars.BarButtonItem()
        BarButtonItemEditDiamond.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItemEditDiamond.Caption = "Edit Order Status"

        BarButtonItemEditDiamond.LargeGlyph = New Bitmap("Images\Edit_32x32.png")

        AddHandler BarButtonItemEditDiamond.ItemClick, Sub(sender, e)
                                                           ' Opens FrmOrderStatusEdit for the selected order_id
                                                           ' only when CheckRow(GridView1) returns True, then
                                                           ' reloads the list.
                                                           If CheckRow(GridView1) Then
                                                               Child(New FrmOrderStatusEdit(CInt(GetRowValue(GridView1, Colorder_id))), False)
                                                               refresh()
                                                           End If
                                                       End Sub
        Dim RibbonPageGroupfeEditDlatesale As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Billed")
        RibbonPageGroupfeEditDlatesale.ShowCaptionButton = False
        RibbonPageGroupfeEditDlatesale.AllowTextClipping = False
        RibbonPageGroupfeEditDlatesale.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemEditDiamond})
        Dim BarButtonItemEditrefresh As New DevExpress.XtraBars.BarButtonItem()
        BarButtonItemEditrefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItemEditrefresh.Caption = "Refresh"

        BarButtonItemEditrefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RibbonPageGroupRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroupRefresh.ShowCaptionButton = False
        RibbonPageGroupRefresh.AllowTextClipping = False
        RibbonPageGroupRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemEditrefresh})
        AddHandler BarButtonItemEditrefresh.ItemClick, Sub(sender, e)
                                                           refresh()
                                                       End Sub

        ' The Clear Sort, Clear Group and Clear Filter buttons reset that grid state and then
        ' reload the data from the service.
        Dim ButtonSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ButtonSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ButtonSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ButtonSort.ItemClick, Sub(sender, e)
                                             GridView1.ClearSorting()
                                             refresh()
                                         End Sub
        Dim Btngroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        Btngroup.Glyph = ImageCollection1.Images("GroupItems.png")
        Btngroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler Btngroup.ItemClick, Sub(sender, e)
                                           GridView1.ClearGrouping()
                                           refresh()
                                       End Sub
        Dim ButtonFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ButtonFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        ButtonFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ButtonFilter.ItemClick, Sub(sender, e)
                                               GridView1.ActiveFilterString = ""
                                               refresh()
                                           End Sub
        Dim RibbonPageGroupAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroupAdditional.ShowCaptionButton = False
        RibbonPageGroupAdditional.AllowTextClipping = False
        RibbonPageGroupAdditional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Btngroup, ButtonSort, ButtonFilter})

        ' Toggle items are check editors hosted in the ribbon; EditValue sets the starting tick
        ' and the handlers push changes to GridView1.
        Dim ShowFixedGroup As New DevExpress.XtraBars.BarEditItem() With {
            .EditValue = True, .EditWidth = 110}
        ShowFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemToggleSwitch3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemToggleSwitch3.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        repositoryItemToggleSwitch3.Caption = "Fixed Group Top"
        repositoryItemToggleSwitch3.AllowFocused = False

        ShowFixedGroup.Edit = repositoryItemToggleSwitch3
        Dim bShowFixedGroup As DevExpress.XtraBars.BarEditItem = ShowFixedGroup
        bShowFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bShowFixedGroup.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                              ' The editor's new value True turns the grid option
                                                              ' on. The box starts ticked, as GridMajorProperty
                                                              ' turns it on in Load.
                                                              If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                              End If
                                                          End Sub
        ' Starts unticked, and ticking it shows the grid footer.
        Dim ShowFooter As New DevExpress.XtraBars.BarEditItem() With {
            .EditValue = False, .EditWidth = 110}
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemToggleSwitch1 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemToggleSwitch1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        repositoryItemToggleSwitch1.Caption = "Show Footer"
        repositoryItemToggleSwitch1.AllowFocused = False
        ShowFooter.Edit = repositoryItemToggleSwitch1
        Dim bShowFooter As DevExpress.XtraBars.BarEditItem = ShowFooter
        bShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                          If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                              GridView1.OptionsView.ShowFooter = True
                                                          Else
                                                              GridView1.OptionsView.ShowFooter = False
                                                          End If
                                                      End Sub

        Dim SmoothScrolling As New DevExpress.XtraBars.BarEditItem() With {
            .EditValue = True, .EditWidth = 110}
        SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemToggleSwitch2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemToggleSwitch2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        repositoryItemToggleSwitch2.Caption = "Smooth Scrolling"
        repositoryItemToggleSwitch2.AllowFocused = False
        SmoothScrolling.Edit = repositoryItemToggleSwitch2
        Dim bSmoothScrolling As DevExpress.XtraBars.BarEditItem = SmoothScrolling
        bSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        ' Handler reads the bar item's own EditValue rather than the sender editor's value.
        AddHandler bSmoothScrolling.Edit.EditValueChanged, Sub()
                                                               If bSmoothScrolling.EditValue = False Then
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub
        Dim Vieworder As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        Vieworder.ShowCaptionButton = False
        Vieworder.AllowTextClipping = False
        Vieworder.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bShowFooter, bShowFixedGroup, bSmoothScrolling})
        ' The Groups array fixes the display order: Billed (order type), Billed (edit status),
        ' Refresh, View, Additional.
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroupOne, RibbonPageGroupfeEditDlatesale, RibbonPageGroupRefresh, Vieworder, RibbonPageGroupAdditional})
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory1)
        ' Selecting the page after the category is added makes it the visible page as soon as it
        ' is built.
        Startup.RibbonControl1.SelectedPage = RibbonPage1
    End Sub

    ''' <summary>
    ''' Loads all orders for the configured company from the service's orderlist call and binds them
    ''' to the grid. On an error it calls WaitStop and logs the error instead of raising it.
    ''' </summary>
    Public Sub refresh()
        Try


            Dim orderapi As New AplUpdate
            Dim Value = JsonConvert.DeserializeObject(Of OrderListClass())(orderapi.GetApi(getreg(_ProductName, "regFruitUrl") & "/orderlist?company_id=" & getreg(_ProductName, "regFruitCompanyID")))

            ' An empty result leaves the previous DataSource in place, so the grid keeps its last
            ' orders.
            If Value.Length > 0 Then
                GridControl1.DataSource = Value
            End If

        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "====== Order List Refresh ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' On load, the grid styling, ribbon page and first data load all run on the UI thread.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Task.Run starts background work that at once marshals back through Invoke, so every step
        ' below runs on the UI thread after Load returns.
        Task.Run(Sub()
                     Invoke(Sub()

                                ' The grid is configured before CreateOwnPage, whose fixed-group
                                ' toggle starts ticked to match the state set here; refresh then
                                ' fills the grid and StopAnimation runs last.
                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

                                CreateOwnPage(New String() {"OrderListData", "ctrOrderList"}, Color.FromArgb(146, 200, 152), New String() {"OrderList", "pagesforOrderList"})

                                refresh()
                                StopAnimation()

                            End Sub)
                 End Sub)

    End Sub

End Class
