Imports JalteNix
Imports System.Windows.Forms

''' <summary>
''' The report screens run their queries against documents entered here for one company of their own:
''' two sales and a return in March 2026, one purchase, stock moves, ledger rows, a day-end and a cash shift.
''' </summary>
Public Class ReportsFixture
    ''' <summary>
    ''' Shared, so the tests can reach the company key as ReportsFixture.Company. The test class
    ''' constructor copies it into GlobalModule._CompanyCode, which the screens read.
    ''' </summary>
    Public Shared Company As Integer
    ''' <summary>
    ''' Keys of the rows the constructor inserts, set once here. xUnit builds the fixture once and
    ''' hands the same instance to every test in ReportsTests.
    ''' </summary>
    Public ReadOnly Rice, Oil, Customer, Vendor, Salesman, Bank As Integer
    ''' <summary>
    ''' Day2 falls in the same month as Day1. The purchase is dated five days before Day1, and the
    ''' return one day after Day2, so every document lands inside the March1–March31 range that the
    ''' tests search.
    ''' </summary>
    Public Shared ReadOnly Day1 As New Date(2026, 3, 10), Day2 As New Date(2026, 3, 20)

    ''' <summary>
    ''' Runs a parameterised insert and returns SCOPE_IDENTITY, read afterwards on the same context.
    ''' The fixture uses that value as the inserted row's key for the rows that refer to it.
    ''' </summary>
    Private Shared Function NewId(db As DataClasses1DataContext, sql As String, ParamArray args() As Object) As Integer
        db.ExecuteCommand(sql, args)
        Return db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
    End Function

    Public Sub New()
        ' Every later insert needs the test database selected, so this comes before the first
        ' context is opened.
        UseTestDatabase()
        Using db As New DataClasses1DataContext()
            ' The alert address stored here is the value the emailed sales report is expected to
            ' show.
            Company = NewId(db, "INSERT INTO Company (CompanyName, CompanyState, Alert_Email) VALUES ({0}, {1}, {2})", "Report Shop", "Gujarat", "owner@shop.test")
            Dim grains = NewId(db, "INSERT INTO [Item Group] ([Group Name], [Company Code]) VALUES ({0}, {1})", "Grains", Company)
            Dim oils = NewId(db, "INSERT INTO [Item Group] ([Group Name], [Company Code]) VALUES ({0}, {1})", "Oils", Company)
            Rice = NewId(db, "INSERT INTO Item ([Item Name], [Group], Cost, Measure, [HSN/SAC], [Company Code], Is_Deleted) VALUES ({0}, {1}, 40, 'KG', '1006', {2}, 0)", "Rice", grains, Company)
            Oil = NewId(db, "INSERT INTO Item ([Item Name], [Group], Cost, Measure, [HSN/SAC], [Company Code], Is_Deleted) VALUES ({0}, {1}, 100, 'LTR', '1507', {2}, 0)", "Oil", oils, Company)
            Customer = NewId(db, "INSERT INTO Business ([Business Name], Role, State, [Company Code]) VALUES ({0}, 'Customer', 'Gujarat', {1})", "Asha Stores", Company)
            Vendor = NewId(db, "INSERT INTO Business ([Business Name], Role, State, [Company Code]) VALUES ({0}, 'Business', 'Gujarat', {1})", "Shah Traders", Company)
            Salesman = NewId(db, "INSERT INTO SalesMan_Master (Saleman_Code, Saleman_Name, Company_ID) VALUES ('S1', {0}, {1})", "Ravi", Company)
            ' Builds one invoice header plus its lines. Each line is {item, quantity, taxable},
            ' and the header totals come from those lines at a flat 5% tax. For the Day1 sale,
            ' taxable is 250+240=490, tax is 24.5 and the grand total is 514.5. The invoice ID is
            ' the table name followed by the day number, which gives "Sale Invoice10" for Day1.
            Dim sale = Function(table As String, d As Date, lines As Object()()) As Integer
                           Dim taxable = lines.Sum(Function(l) CDbl(l(2))), tax = taxable * 0.05
                           ' Business Name holds the customer key as text, not the customer's
                           ' name. The Salesman_ID column and its {9} argument are added only for
                           ' the sale table, so the return header is written without a salesman.
                           Dim h = NewId(db, "INSERT INTO [" & table & "] ([Invoice ID], [Invoice Date], [Business Name], [Company Code], Role, [Month], [Year], [Total Taxable], [Total Tax], [Total CGST], [Total SGST], [Grand Total], [Total Discount], [Total Invoice]" &
                                         If(table = "Sale Invoice", ", Salesman_ID", "") & ") VALUES ({0}, {1}, {2}, {3}, 'Customer', {4}, 2026, {5}, {6}, {7}, {7}, {8}, 0, {5}" & If(table = "Sale Invoice", ", {9}", "") & ")",
                                         table & d.Day, d, CStr(Customer), Company, "March", taxable, tax, tax / 2, taxable + tax, Salesman)
                           For Each l In lines
                               ' The line table name depends on the header: "Sale Invoice Item
                               ' List" for sales and "Sale_Invoice_ReturnList" for returns. Rate
                               ' is taxable divided by quantity, so Rice comes to 250/5=50 and Oil
                               ' to 240/2=120. CGST and SGST are each 2.5% of taxable, and the
                               ' line total is taxable×1.05.
                               db.ExecuteCommand("INSERT INTO [" & table & If(table = "Sale Invoice", " Item List", "List") & "] (Item, [HSN/SAC], Quantity, [1/Rate], [Taxable Values], CGST, [CGST Amt.], SGST, [SGST Amt.], [Total Amt.], [Total Discount], [Invoice Code], [Company Code]) VALUES ({0}, {1}, {2}, {3}, {4}, 2.5, {5}, 2.5, {5}, {6}, 0, {7}, {8})",
                                                 CStr(l(0)), If(CInt(l(0)) = Rice, "1006", "1507"), l(1), CDbl(l(2)) / CDbl(l(1)), l(2), CDbl(l(2)) * 0.025, CDbl(l(2)) * 1.05, h, Company)
                           Next
                           Return h
                       End Function
            ' Day1 sale: 7 units, taxable 490, grand total 514.5.
            sale("Sale Invoice", Day1, {New Object() {Rice, 5, 250}, New Object() {Oil, 2, 240}})
            ' Day2 sale: 3 units of Rice, taxable 150, grand total 157.5. Together the two sales
            ' give Rice 8 units worth 400, and a combined grand total of 672.
            sale("Sale Invoice", Day2, {New Object() {Rice, 3, 150}})
            ' Return of 1 Rice unit worth 50 (52.5 with tax). The tests expect it to reach only
            ' the return reports and the stock ledger, not the sales figures.
            sale("Sale_Invoice_Return", Day2.AddDays(1), {New Object() {Rice, 1, 50}})
            ' A single purchase header whose totals are entered by hand to match its two lines:
            ' taxable 800+1000=1800, tax 90, grand total 1890.
            Dim p = NewId(db, "INSERT INTO [Purchase Invoice] ([Invoice ID], [Invoice Date], [Vendor Name], [Company Code], [Month], [Year], [Total Taxable], [Total Tax], [Total CGST], [Total SGST], [Grand Total]) VALUES ('P1', {0}, {1}, {2}, 'March', 2026, 1800, 90, 45, 45, 1890)", Day1.AddDays(-5), CStr(Vendor), Company)
            ' Purchase rates are 800/20=40 for Rice and 1000/10=100 for Oil. These equal the
            ' items' Cost values, which the profit columns use.
            For Each l In {New Object() {Rice, 20, 800}, New Object() {Oil, 10, 1000}}
                db.ExecuteCommand("INSERT INTO [Purchase Invoice Item List] (Item, Quantity, [1/Rate], [Taxable Values], [CGST Amt.], [SGST Amt.], [Total Amt.], [Invoice Code], [Company Code]) VALUES ({0}, {1}, {2}, {3}, {4}, {4}, {5}, {6}, {7})",
                                  CStr(l(0)), l(1), CDbl(l(2)) / CDbl(l(1)), l(2), CDbl(l(2)) * 0.025, CDbl(l(2)) * 1.05, CStr(p), Company)
            Next
            ' Each row is {item, date, sold, purchased, available}, and Available carries the
            ' running stock. Rice goes 20 → 15 → 12 → 13, with the return booked as purchased. Oil
            ' goes 10 → 8.
            For Each m In {New Object() {Rice, Day1.AddDays(-5), 0, 20, 20}, New Object() {Oil, Day1.AddDays(-5), 0, 10, 10}, New Object() {Rice, Day1, 5, 0, 15},
                           New Object() {Oil, Day1, 2, 0, 8}, New Object() {Rice, Day2, 3, 0, 12}, New Object() {Rice, Day2.AddDays(1), 0, 1, 13}}
                ' m is an Object array, so it fills the ParamArray directly and supplies {0}..{4}
                ' in order.
                db.ExecuteCommand("INSERT INTO tblinventoryledger (Item, [Date], Sold, Purchased, Available) VALUES ({0}, {1}, {2}, {3}, {4})", m)
            Next
            ' Current stock per item. These values (Rice 13, Oil 8) match the last Available value
            ' in the ledger above.
            db.ExecuteCommand("INSERT INTO tblInventory (Item, [Company Code], CreditDebit) VALUES ({0}, {2}, 13), ({1}, {2}, 8)", Rice, Oil, Company)
            ' The customer's party ledger: an opening credit of 100, then the Day1 sale debited at
            ' 514.5 under that invoice's ID. The ledger report is expected to close at
            ' 100−514.5=−414.5.
            db.ExecuteCommand("INSERT INTO [Business Balance Ledger] ([Date], [Type], [Doc No], Credit, Debit, [Company Code], Identy) VALUES ({0}, 'Opening', '', 100, 0, {2}, {3}), ({1}, 'Sale', 'Sale Invoice10', 0, 514.5, {2}, {3})", Day1.AddDays(-20), Day1, Company, Customer)
            Bank = NewId(db, "INSERT INTO Banks ([Bank Name], [A/C No], [Company Code]) VALUES ({0}, '111', {1})", "State Bank", Company)
            ' One deposit of 2500 for the bank. The printed bank ledger is expected to show it
            ' formatted as "2,500.00".
            db.ExecuteCommand("INSERT INTO [Bank Balance Ledger] ([Date], [Type], [Doc No], Credit, Debit, [Company Code], identy, [Closing Balance]) VALUES ({0}, 'Deposit', 'D1', 2500, 0, {1}, {2}, 2500)", Day1, Company, Bank)
            db.ExecuteCommand("INSERT INTO DayEndProcess ([Date], Amount, Close_Amount, Diff_Amount, Counter_Name, User_ID, Company_ID) VALUES ({0}, 1000, 990, -10, 'C1', 1, {1})", Day1, Company)
            ' One cash shift on counter C1: an opening of 500, then a BUY of 514.5 that brings the
            ' closing amount to 1014.5.
            db.ExecuteCommand("INSERT INTO Staff_Master (P_Date, Billing_Counter, UserName, [Type], Amount, Cr_Dr, Opening_Amount, Closing_Amount, Company_Code, Sift_No) VALUES ({0}, 'C1', 1, 'Opening', 500, 'CR', 500, 500, {1}, 1), ({0}, 'C1', 1, 'BUY', 514.5, 'CR', 500, 1014.5, {1}, 1)", Day1, Company)
        End Using
    End Sub
End Class

''' <summary>
''' Each test drives a report screen, printed report or export file against the fixture's data. The
''' expected values are worked out from the amounts the fixture enters.
''' </summary>
Public Class ReportsTests
    Implements IClassFixture(Of ReportsFixture)
    ''' <summary>
    ''' The shared fixture, used for the item, customer and bank keys.
    ''' </summary>
    Private ReadOnly F As ReportsFixture
    Private Shared ReadOnly March1 As New Date(2026, 3, 1), March31 As New Date(2026, 3, 31)

    Public Sub New(fixture As ReportsFixture)
        F = fixture
        ' xUnit creates a new test class instance for each test, so this resets the global company
        ' key each time. Tests that switch it to a company of their own therefore do not affect
        ' the next test.
        GlobalModule._CompanyCode = ReportsFixture.Company
    End Sub

    ''' <summary>The value in column field of the grid row whose key column holds key.</summary>
    Private Shared Function Cell(view As DevExpress.XtraGrid.Views.Grid.GridView, keyField As String, key As Object, field As String) As Object
        ' Grid cell values are compared as strings, so a Date key matches a date cell, and an
        ' Integer key matches a text or numeric cell.
        For r = 0 To view.RowCount - 1
            If Convert.ToString(view.GetRowCellValue(r, keyField)) = Convert.ToString(key) Then Return view.GetRowCellValue(r, field)
        Next
        ' No matching row gives Nothing. CDbl(Nothing) is 0, so a missing row shows up as an
        ' expected-versus-0 failure.
        Return Nothing
    End Function

    ''' <summary>Sets the screen's From/To editors to March 2026, presses its Search button and returns its grid.</summary>
    Private Shared Function Search(screen As Control) As DevExpress.XtraGrid.Views.Grid.GridView
        ' Screens without date editors (for example the item matrices) are searched as they stand,
        ' because a missing editor is skipped.
        For Each n In {"DateEdit1", "DateEdit2"}
            Dim c = screen.Controls.Find(n, True)
            If c.Length > 0 Then CType(c(0), DevExpress.XtraEditors.DateEdit).DateTime = If(n = "DateEdit1", March1, March31)
        Next
        ' SimpleButton1 and GridControl1 must exist: indexing the empty Find result throws if
        ' either is missing.
        CType(screen.Controls.Find("SimpleButton1", True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick()
        Return CType(CType(screen.Controls.Find("GridControl1", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    Private Shared Function Csv(report As DevExpress.XtraReports.UI.XtraReport) As String
        ' GetTempFileName creates an empty file, and the export then overwrites it.
        Dim pth = IO.Path.GetTempFileName()
        report.ExportToCsv(pth)
        Return IO.File.ReadAllText(pth)
    End Function

    <Fact>
    Public Sub SalesReportsShowPrintAndMailTheEnteredSales()
        Dim byDate = Search(New Sales_DateWise_Reprot)
        ' Day1 row: grand total 514.5, and quantity 5 Rice + 2 Oil = 7.
        Assert.Equal(514.5, CDbl(Cell(byDate, "Invoice Date", ReportsFixture.Day1, "TotGrandTot")))
        Assert.Equal(7.0, CDbl(Cell(byDate, "Invoice Date", ReportsFixture.Day1, "Qty")))
        ' Rice sales value is 250+150=400. The return is not subtracted.
        Assert.Equal(400.0, CDbl(Cell(Search(New Sales_ItemWise_Report), "Item Name", "Rice", "Sales")))
        ' Profit for Grains is the sales of 400 less 8 units at cost 40 (320), which gives 80.
        Assert.Equal(80.0, CDbl(Cell(Search(New Sales_CategoryWise_Report), "Group Name", "Grains", "Profit")))
        ' Columns are item, group, measure, quantity 8, cost 40, cost value 320, average rate
        ' 400/8=50, sales 400 and profit 80.
        Assert.Contains("Rice,Grains,KG,8.00,40.00,320.00,50.00,400.00,80.00", Csv(New XtraReport2(ReportsFixture.Company, March1, March31)))
        Assert.Contains("Grains,8.00,40.00,320.00,50.00,400.00,80.00", Csv(New XtraReport3(ReportsFixture.Company, March1, March31)))
        ' The totals row adds both sales. Quantity is 5+2+3=10, discount 0, taxable 490+150=640
        ' and tax 24.5+7.5=32. Grand total is 672, cost is 8×40+2×100=520, sales are 640 and
        ' profit is 640−520=120.
        Assert.Contains("10.00,0.00,640.00,32.00,672.00,520.00,640.00,120.00", Csv(New XtraReport4(ReportsFixture.Company, March1, March31)))
        Using mail As New frmSalesDatewiseReport(ReportsFixture.Company, March1, March31, NotifyMode.Email, Nothing)
            ' In Email mode the grid carries the company's alert address on each row, which is
            ' checked here on the Day2 row.
            Assert.Equal("owner@shop.test", Cell(mail.GridView1, "Invoice Date", ReportsFixture.Day2, "Alert_Email"))
        End Using
    End Sub

    <Fact>
    Public Sub SalesReturnReportsShowTheReturnedItem()
        ' Return totals: taxable 50 plus 2.5 tax gives 52.5, on the day after Day2.
        Assert.Equal(52.5, CDbl(Cell(Search(New Sales_Return_DateWise_Reprot), "Invoice Date", ReportsFixture.Day2.AddDays(1), "TotGrandTot")))
        Assert.Equal(1.0, CDbl(Cell(Search(New Sales_Return_ItemWise_Report), "Item Name", "Rice", "Qty")))
        Assert.Equal(50.0, CDbl(Cell(Search(New Sales_Retrun_CategoryWise_Report), "Group Name", "Grains", "Sales")))
        ' Columns are date, quantity 1, discount 0, taxable 50, tax 2.5 and grand total 52.5.
        Assert.Contains("21/03/2026,1.00,0.00,50.00,2.50,52.50", Csv(New Rpt_SaleReturn_DateWise(ReportsFixture.Company, March1, March31)))
        Assert.Contains("Rice,Grains,KG,1.00", Csv(New Rpt_SaleReturn_ItemWIse(ReportsFixture.Company, March1, March31)))
        Assert.Contains("Grains,1.00,40.00", Csv(New Rpt_SaleReturn_CategoryWise(ReportsFixture.Company, March1, March31)))
        Using mail As New frmSalesReturnItemwiseReport(ReportsFixture.Company, March1, March31, NotifyMode.Email, Nothing)
            Assert.Equal(1.0, CDbl(Cell(mail.GridView1, "Item Name", "Rice", "Qty")))
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseReportsShowThePurchase()
        ' The purchase is dated Day1 minus five days, with a grand total of 1890.
        Assert.Equal(1890.0, CDbl(Cell(Search(New Purchase_DateWise_Reprot), "Invoice Date", ReportsFixture.Day1.AddDays(-5), "TotGrandTot")))
        Assert.Equal(20.0, CDbl(Cell(Search(New Purchase_ItemWise_Report), "Item Name", "Rice", "Qty")))
        Assert.Equal(1000.0, CDbl(Cell(Search(New Purchase_CategoryWise_Report), "Group Name", "Oils", "Sales")))
        ' The quantity column on the purchase's date is 20 Rice + 10 Oil = 30.
        Assert.Contains("05/03/2026,30.00", Csv(New Rpt_PurchaseDateWise(ReportsFixture.Company, March1, March31)))
        Assert.Contains("Rice,Grains,KG,20.00,40.00,800.00", Csv(New Rpt_PurchaseItemWise(ReportsFixture.Company, March1, March31)))
        Assert.Contains("Oils,10.00,100.00", Csv(New Rpt_PurchaseCatgoryWise(ReportsFixture.Company, March1, March31)))
        Using mail As New frmPurchaseCategorywiseReport(ReportsFixture.Company, March1, March31, NotifyMode.Email, Nothing)
            Assert.Equal(800.0, CDbl(Cell(mail.GridView1, "Group Name", "Grains", "Sales")))
        End Using
    End Sub

    <Fact>
    Public Sub SalesmanReportsShowTheSalesmansSales()
        ' The salesman is set only on the two sale headers, so his grand total is 514.5+157.5=672.
        Assert.Equal(672.0, CDbl(Cell(Search(New SalesManWiseReport), "Saleman_Name", "Ravi", "Grand_Total")))
        Assert.Equal(8.0, CDbl(Cell(Search(New SalesManItemWiseReport), "Item Name", "Rice", "Quantity")))
    End Sub

    <Fact>
    Public Sub MatricesAndTurnoverShowTheMonthsFigures()
        Dim itemSales As New SpecificItemSalesMatrixcs
        ' The matrix screens take their item or customer from the combo box before Search, and
        ' they have no date editors to set.
        itemSales.cmdItem.EditValue = F.Rice
        ' The month key is "MM-yyyy" text, and it collects both Rice sales (5+3).
        Assert.Equal(8.0, CDbl(Cell(Search(itemSales), "Month - Year", "03-2026", "Quantity")))
        Dim itemPurchases As New SpecificItemPurchaseMatrixcs
        itemPurchases.cmdItem.EditValue = F.Rice
        Assert.Equal(20.0, CDbl(Cell(Search(itemPurchases), "Month - Year", "03-2026", "Quantity")))
        Dim byYear As New CustomerWiseItemDisplay
        byYear.CmdContact.EditValue = F.Customer
        ' Oil was sold only once, 2 units, on Day1.
        Assert.Equal(2.0, CDbl(Cell(Search(byYear), "Item Name", "Oil", "Quantity")))
        Dim byMonth As New CustomerProductMatrixMonthWIse
        byMonth.CmdContact.EditValue = F.Customer
        Assert.Equal(8.0, CDbl(Cell(Search(byMonth), "Item Name", "Rice", "Quantity")))
        ' Customer turnover equals the grand totals of both sales. The return is not deducted.
        Assert.Equal(672.0, CDbl(Cell(Search(New MonthlyCustomerTurnovereReport), "Customer / Business Name", "Asha Stores", "Total")))
    End Sub

    <Fact>
    Public Sub StockReportsShowTheStockLeft()
        Dim current As New inventory_Report
        ' This screen is loaded with refresh rather than Search. It reads the current stock table,
        ' where Rice is 13.
        current.refresh()
        Assert.Equal(13.0, CDbl(Cell(current.GridView1, "Item Name", "Rice", "CreditDebit")))
        Dim closing As New Inventory_ClosingBalance_Reprot
        ' The closing stock at Day2 comes from the ledger rows up to that date. The Rice row on
        ' the following day (the return) is left out, giving 12.
        closing.DateEdit1.DateTime = ReportsFixture.Day2
        closing.SimpleButton1.PerformClick()
        Assert.Equal(12.0, CDbl(Cell(closing.GridView1, "Item Name", "Rice", "ClosingStock")))
        Dim used = Search(New Inventory_StockConsumptionReport)
        ' For the month, Rice purchased 20+1 (the return) = 21 and sold 5+3 = 8, which leaves 13.
        Assert.Equal({21.0, 8.0, 13.0}, {"Purchase", "Sold", "ClosingStock"}.Select(Function(c) CDbl(Cell(used, "Item Name", "Rice", c))).ToArray)
        Using detail As New inventoryDetail_Report(F.Rice)
            detail.Show()
            ' Rice has four ledger rows: the purchase, the two sales and the return.
            Assert.Equal(4, detail.GridView1.RowCount)
            Assert.Equal("Stock Detail - Rice", detail.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LedgerAndCashReportsShowTheEntries()
        Dim ledger = Search(New LedgerReport)
        ' The business ledger shows the opening credit of 100, the debit of 514.5 and a closing of
        ' 100−514.5 = −414.5.
        Assert.Equal({100.0, 514.5, -414.5}, {"Opening", "Debit", "ClosingStock"}.Select(Function(c) CDbl(Cell(ledger, "Business Name", "Asha Stores", c))).ToArray)
        Assert.Equal(-10.0, CDbl(Cell(Search(New DayEndProcessReport), "Counter_Name", "C1", "Diff_Amount")))
        ' The counter's closing figure is the closing amount of its last shift row, 1014.5.
        Assert.Equal(1014.5, CDbl(Cell(Search(New DailyCashCounterReport_Manage), "Billing_Counter", "C1", "ClsQty")))
        Dim shifts As New StaffMaster_Report
        shifts.refresh()
        Assert.Equal(514.5, CDbl(Cell(shifts.GridView1, "Type", "BUY", "Amount")))
        ' The printed ledgers are the layouts the program loads, filtered as frmBusiness_Balance and frmBank filter them.
        Dim partyLedger = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Ledger_Report.repx", True)
        ' The filter value is the customer key, which matches the Identy column filled by the
        ' fixture.
        partyLedger.FilterString = "Business=" & F.Customer
        Assert.Contains("514.50", Csv(partyLedger))
        Dim bankLedger = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Bank_Ledger_Report.repx", True)
        bankLedger.FilterString = "BankName =" & F.Bank
        ' The 2500 deposit appears with a thousands separator in the export.
        Assert.Contains("2,500.00", Csv(bankLedger))
    End Sub

    <Fact>
    Public Sub MonthlyReportDetailListsTheLoadedYearsCustomers()
        Dim monthly As New MonthlyReport
        monthly.monthly(2026)
        monthly.AdvBandedGridView1.FocusedRowHandle = 2
        ' The customer has two sale invoices, which gives a count of 2.
        Assert.Equal(2, CInt(Cell(monthly.GridView1, "Business Name", "Asha Stores", "Count_id")))
    End Sub

    <Fact>
    Public Sub GstScreensAndReturnFilesCarryTheMonthsSales()
        Using summary As New frmGSTR_1_Summary("March", 2026)
            ' The March summary holds the fixture's two sales. The HSN grid below sums Rice's
            ' taxable values across both invoices (250+150).
            Assert.Equal(2, summary.GridView3.RowCount)
            Assert.Equal(400.0, CDbl(Cell(summary.GridView4, "HSN/SAC", "1006", "Sum_Taxable Values")))
        End Using
        Dim monthly As New MonthlyReport
        monthly.monthly(2026)
        ' The monthly banded view's March row holds the month's sale grand totals, 672.
        Assert.Equal(672.0, CDbl(Cell(monthly.AdvBandedGridView1, "Of", "March", "Sale_Money")))
        Using turnOver As New frmTurnOver
            turnOver.Show()
            ' The figure typed into TextEdit1 and saved with SimpleButton1 is the one the GSTR-1
            ' JSON reports as "gt".
            turnOver.TextEdit1.EditValue = 5000000
            turnOver.TextEdit2.EditValue = 1200000
            turnOver.SimpleButton1.PerformClick()
        End Using
        Dim json = IO.File.ReadAllText(WriteGstr1("Json", ".json"))
        ' The JSON text holds the saved turnover and, for the Rice HSN, taxable 400 at rate 5.
        Assert.Contains("""gt"": 5000000", json)
        Assert.Contains("""txval"": 400.0", json)
        Assert.Contains("""rt"": 5.0", json)
        ' An .xlsx file is a ZIP container, so it starts with the "PK" signature.
        Assert.True(Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(WriteGstr1("Excel", ".xlsx"))).StartsWith("PK"))
        ' With this global set to "csv", the Excel mode is expected to write a ZIP holding one CSV
        ' file per section. It is cleared afterwards so that other tests get the plain workbook.
        GlobalModule.EditRecordInvoiceID = "csv"
        Dim zip = Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(WriteGstr1("Excel", ".zip")))
        Assert.True(zip.StartsWith("PK") AndAlso {"b2b.csv", "b2cl.csv", "b2cs.csv", "hsn.csv"}.All(Function(n) zip.Contains(n)))
        GlobalModule.EditRecordInvoiceID = ""
    End Sub

    <Fact>
    Public Sub Gstr3bWorkbookCarriesTheCompanyAndTheMonthsTaxes()
        ' The GSTR-3B sheet takes the company name, TIN and state from these globals, not from the
        ' database.
        GlobalModule._CompayName = "Report Shop" : GlobalModule._CompanyGSTTin = "24AAACR5055K1Z5" : GlobalModule._CompanyState = "Gujarat"
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".xlsx")
        ' The save dialog is answered with this temp path, so the workbook is written where the
        ' test reads it.
        AnswerDialogs(Function(f) ChooseFile(f, file))
        Using gstr3b As New frmGSTR_3_B("March", 2026)
            gstr3b.Show()
            ' The test waits until SimpleButton1 is enabled again, and only then disposes the form
            ' and reads the file.
            Assert.True(WaitFor(Function() gstr3b.SimpleButton1.Enabled))
        End Using
        StopAnswering()
        Dim book As New DevExpress.Spreadsheet.Workbook
        book.LoadDocument(file)
        Dim cells = Function(sheet As Integer, refs As String) String.Join(" ", refs.Split(" "c).Select(Function(r) book.Worksheets(sheet).Range(r).Value))
        Assert.Equal("Report Shop 24AAACR5055K1Z5 Gujarat", cells(0, "B2 B3 B4"))
        ' Outward supplies are the sales taxable 640 with CGST and SGST 16 each (half of 32); the
        ' return's 50 is not subtracted. Inward supplies are the purchase taxable 1800 with 45
        ' each.
        Assert.Equal("640 16 16 1800 45 45", cells(1, "C3 F3 G3 C11 F11 G11"))
    End Sub

    ''' <summary>
    ''' Runs frmGSTR_1_Json's two fills (as its Shown does) and its writer for March 2026, with a new
    ''' file standing for the save dialog's answer; returns that file.
    ''' </summary>
    Private Shared Function WriteGstr1(mode As String, extension As String) As String
        Using f As New frmGSTR_1_Json("March", 2026, mode)
            Dim pth = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & extension)
            ' Filling the private Saving field takes the place of the save dialog, so WriteReturn
            ' writes straight to pth.
            GetType(frmGSTR_1_Json).GetField("Saving", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, pth)
            ' Both data sources are pointed at the test database and given company, month and
            ' year. State is set only on a source whose query has a fourth parameter.
            For Each ds In {f.DB_GroupBy_GSTTin, f.SqlDataSource1}
                ds.Connection.ConnectionString = TestDatabase.ConnectionString
                ds.Queries(0).Parameters(0).Value = ReportsFixture.Company
                ds.Queries(0).Parameters(1).Value = "March"
                ds.Queries(0).Parameters(2).Value = 2026
                If ds.Queries(0).Parameters.Count > 3 Then ds.Queries(0).Parameters(3).Value = "Gujarat"
                ds.Fill()
            Next
            ' WriteReturn is private and returns True when the file has been written.
            Assert.True(CBool(GetType(frmGSTR_1_Json).GetMethod("WriteReturn", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)))
            Return pth
        End Using
    End Function

    <Fact>
    Public Sub TemplateDesignerSavesALayoutTheProgramPrints()
        Dim pth = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString & ".repx")
        ' The layout is copied so that the designer saves over the copy, not over the shipped
        ' report file.
        IO.File.Copy("Report\Ledger_Report.repx", pth)
        Using designer As New Rpt_Devloper
            designer.ReportDesigner1.OpenReport(pth)
            Dim bands = designer.ReportDesigner1.ActiveDesignPanel.Report.Bands.Cast(Of DevExpress.XtraReports.UI.Band)
            ' Searches each band for XrLabel1 and edits the first one found.
            bands.Select(Function(b) b.FindControl("XrLabel1", True)).First(Function(c) c IsNot Nothing).Text = "Party Ledger"
            ' SaveFile writes back to the path the report was opened from, which is the temp copy.
            designer.ReportDesigner1.ActiveDesignPanel.ExecCommand(DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile)
        End Using
        Dim printed = DevExpress.XtraReports.UI.XtraReport.FromFile(pth, True)
        ' The same business filter used in the ledger test, so the export has rows carrying the
        ' edited label.
        printed.FilterString = "Business=" & F.Customer
        Assert.Contains("Party Ledger", Csv(printed))
    End Sub

    <Fact>
    Public Sub ReportOpenedTwiceKeepsOneRibbonCategory()
        ' Each pass hosts the report in a new form and then disposes it. The ribbon must not gain
        ' a second copy of the report's category.
        For n = 1 To 2
            Dim f As New Form
            f.Controls.Add(New Sales_DateWise_Reprot With {.Dock = DockStyle.Fill})
            f.Show()
            SalesTests.Pump(800)
            f.Dispose()
        Next
        Dim ribbon = Global.JalteNix.My.MyProject.Forms.Startup.RibbonControl1
        Assert.Equal(1, ribbon.PageCategories.Where(Function(c) c.Name = "ctrSalesDateReport").Count())
    End Sub

    <Fact>
    Public Sub CancelledReportExportTakesDownTheWait()
        Dim screen As New Sales_Return_ItemWise_Report
        Search(screen)
        ' Cancel answers the PDF export's dialog. The wait splash must not stay on screen
        ' afterwards.
        SalesTests.Answering(DialogResult.Cancel, Sub() screen.Reporting(Global.JalteNix.Reporting.PDF))
        Assert.False(DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible)
        ' The bank ledger's "Only Receipt" mail has no case of its own.
        Using db As New DataClasses1DataContext()
            ' The bank screen needs a balance row for the fixture's bank before it can load.
            db.ExecuteCommand("INSERT INTO [Bank Balance] (BankName, [Company Code], [Clossing Balance]) VALUES ({0}, {1}, 2500)", F.Bank, ReportsFixture.Company)
        End Using
        Dim host As New Form
        Dim bank As New frmBank With {.Dock = DockStyle.Fill}
        host.Controls.Add(bank)
        host.Show()
        SalesTests.Pump()
        ' The receipt mail path is run here as well, and the splash must be closed after it too.
        bank.Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT)
        Assert.False(DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible)
        SalesTests.Answering(DialogResult.Cancel, Sub() bank.Reporting(Global.JalteNix.Reporting.PDF))
        host.Dispose()
    End Sub

    <Fact>
    Public Sub Gstr1SummaryTakesAB2bInvoicesTaxOnceWhateverItsLineCount()
        Using db As New DataClasses1DataContext()
            db.ExecuteCommand("INSERT INTO Company (CompanyName, CompanyState) VALUES ({0}, 'Gujarat')", "B2B Shop")
            ' The test switches to a new company, so the summary sees only this invoice. The
            ' constructor restores the fixture company for the next test.
            GlobalModule._CompanyCode = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
            ' A buyer of role Business with a GST TIN, so the invoice is treated as B2B.
            db.ExecuteCommand("INSERT INTO Business ([Business Name], Role, State, [GST Tin], [Company Code]) VALUES ({0}, 'Business', 'Gujarat', '24AAACR5055K1Z5', {1})", "Mehta Traders", GlobalModule._CompanyCode)
            Dim buyer = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
            db.ExecuteCommand("INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Business Name], [Company Code], Role, [Month], [Year], [Total Taxable], [Total Tax]) VALUES ('B1', {0}, {1}, {2}, 'Business', 'April', 2026, 300, 15)", New Date(2026, 4, 2), CStr(buyer), GlobalModule._CompanyCode)
            Dim inv = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
            ' Two lines at 2.5% CGST and SGST give tax of 5 and 10. These add to the header's
            ' Total Tax of 15.
            For Each taxable In {100.0, 200.0}
                db.ExecuteCommand("INSERT INTO [Sale Invoice Item List] ([Taxable Values], [CGST Amt.], [SGST Amt.], [Invoice Code], [Company Code]) VALUES ({0}, {1}, {1}, {2}, {3})", taxable, taxable * 0.025, inv, GlobalModule._CompanyCode)
            Next
        End Using
        Using summary As New frmGSTR_1_Summary("April", 2026)
            Assert.Equal(1, summary.GridView1.RowCount)
            ' Summing the header tax once per line would give 30. The expected value is 15, so it
            ' must be counted once per invoice.
            Assert.Equal(15.0, CDbl(summary.GridView1.GetRowCellValue(0, "Sum_Total Tax")))
        End Using
    End Sub

    <Fact>
    Public Sub Gstr1LargeInvoicesAreListedUnderTheirBuyersStateOnly()
        Using db As New DataClasses1DataContext()
            db.ExecuteCommand("INSERT INTO Company (CompanyName, CompanyState) VALUES ({0}, 'Gujarat')", "B2CL Shop")
            GlobalModule._CompanyCode = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
            For Each buyerState In {"Maharashtra", "Rajasthan"}
                ' Two buyers in other states, with each buyer named after its state. Each one's
                ' invoice of 300000 taxable is expected in the B2CL list.
                db.ExecuteCommand("INSERT INTO Business ([Business Name], Role, State, [Company Code]) VALUES ({0}, 'Customer', {0}, {1})", buyerState, GlobalModule._CompanyCode)
                Dim buyer = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
                db.ExecuteCommand("INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Business Name], [Company Code], Role, [Month], [Year], [Total Taxable], [Grand Total]) VALUES ({0}, {1}, {2}, {3}, 'Customer', 'May', 2026, 300000, 315000)", "L-" & buyerState, New Date(2026, 5, 2), CStr(buyer), GlobalModule._CompanyCode)
                Dim inv = db.ExecuteQuery(Of Integer)("SELECT CONVERT(int, SCOPE_IDENTITY())").First()
                For Each taxable In {100000.0, 200000.0}
                    ' Both lines carry IGST at 5% with no CGST or SGST, so each invoice is
                    ' interstate.
                    db.ExecuteCommand("INSERT INTO [Sale Invoice Item List] ([Taxable Values], IGST, SGST, CGST, CESS, [IGST Amt.], [CESS Amt.], [Invoice Code], [Company Code]) VALUES ({0}, 5, 0, 0, 0, {1}, 0, {2}, {3})", taxable, taxable * 0.05, inv, GlobalModule._CompanyCode)
                Next
            Next
        End Using
        Using f As New frmGSTR_1_Json("May", 2026, "Excel")
            ' The B2CL sheet is the workbook's third.
            Dim book = CType(GetType(frmGSTR_1_Json).GetField("workbook", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), DevExpress.Spreadsheet.Workbook)
            ' The workbook is reached through its private field, and two sheets are added so that
            ' index 2 exists.
            book.Worksheets.Add() : book.Worksheets.Add()
            Dim b2cl = CType(f.function_b2cl_excel(), List(Of frmGSTR_1_Json.B2cl))
            ' Each place-of-supply code holds exactly its own buyer's invoice, not both.
            Assert.Equal({"08:L-Rajasthan", "27:L-Maharashtra"}, b2cl.Select(Function(b) b.pos & ":" & String.Join(",", b.Inv.Select(Function(i) i.inum))).OrderBy(Function(s) s).ToArray())
            ' Each invoice's lines are numbered 1, 2, … in the sheet's list and in the JSON's.
            For Each list In {b2cl, CType(f.function_b2cl(), List(Of frmGSTR_1_Json.B2cl))}
                ' This is checked both for the sheet builder's list and for the JSON builder's
                ' list.
                Assert.All(list.SelectMany(Function(b) b.Inv), Sub(i) Assert.Equal({1, 2}, i.itms.Select(Function(l) l.num).ToArray()))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StaffReportOpenedTwiceLeavesOneStaffCategoryOnTheRibbon()
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        ' Reading Handle creates the main form's window, which the button click needs.
        Assert.NotEqual(IntPtr.Zero, main.Handle)
        For i = 1 To 2
            main.BarButtonItem194.PerformClick()
            Using f As New Form
                ' The click loads the staff report into PanelControl1. The report is moved into a
                ' new form, shown, and disposed with that form on each pass.
                f.Controls.Add(main.PanelControl1.Controls(0))
                f.Show()
                SalesTests.Pump()
            End Using
        Next
        ' After two openings there is still one ctrStaff category, and its page is the one
        ' selected.
        Assert.Single(main.RibbonControl1.PageCategories.Where(Function(c) c.Name = "ctrStaff"))
        Assert.Equal("pagesforStaff", main.RibbonControl1.SelectedPage?.Name)
    End Sub

    <Fact>
    Public Sub MailingAReportOfARangeWithoutPurchasesClosesItsDialogWithAnError()
        AnswerDialogs()
        Dim mail As New frmPurchaseCategorywiseReport(ReportsFixture.Company, New Date(2025, 1, 1), New Date(2025, 1, 31), NotifyMode.Email, New IO.MemoryStream)
        mail.Show()
        ' The range has no purchases, so the email dialog is expected to close itself with an
        ' error. Waits up to 20.
        Dim closed = WaitFor(Function() mail.IsDisposed, 20)
        ' Dialog answering stops before Dispose, and the result is checked after it. The form was
        ' disposed when it closed, so Dispose here does nothing more.
        StopAnswering()
        mail.Dispose()
        Assert.True(closed, "the sending dialog stayed open")
        ' A closed sending dialog reports No, and the message log must hold an entry starting with
        ' "Error".
        Assert.Equal(DialogResult.No, mail.DialogResult)
        Assert.Contains(Messages, Function(m) m.StartsWith("Error"))
    End Sub
End Class
