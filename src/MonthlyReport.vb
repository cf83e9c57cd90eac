' Builds a year's monthly summary of sale and purchase invoices in a banded grid. Each month gets
' one row holding invoice counts, grand totals, the IGST, CGST, SGST and CESS totals, and the
' difference between sale tax and purchase tax. monthly fills the twelve rows by querying the data
' context for each month and writing each result through section into the row that was just added.
' The AbleToAnimateLoad flag stays False during that fill, so focus changes caused by adding rows
' don't redraw the chart. Once a year is loaded, focusing a row redraws a two-series tax chart and
' refills SqlDataSource1 for that month's date range, which is built from LoadedYear. Clicking a
' navigation item clears the grid and reloads the year parsed from that item's caption.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Text.RegularExpressions

Public Class MonthlyReport
    ''' <summary>
    ''' Becomes True only after monthly has written all twelve rows, and FocusedRowChanged redraws
    ''' the chart only while it is True.
    ''' </summary>
    Dim AbleToAnimateLoad As Boolean = False
    ''' <summary>
    ''' Year of the rows now in the grid, which FocusedRowChanged combines with the focused row
    ''' position to build that month's date range.
    ''' </summary>
    Dim LoadedYear As Integer
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        GridControl1.DataSource = New DataClasses1DataContext().Monthly_Reports
        monthly_ReportsBindingSource.DataSource = New DataClasses1DataContext().Monthly_Reports

        ' The XpoProvider prefix names the database provider for the DevExpress SQL data source,
        ' followed by the connection string from settings; FocusedRowChanged sets the same string
        ' again before each refill.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Writes value into column col of the focused row; monthly calls it right after AddNewRow, so
    ''' the value lands in the month row just appended.
    ''' </summary>
    Sub section(ByVal col As GridColumn, ByVal value As Integer)
        If value = 0 Then
            AdvBandedGridView1.SetFocusedRowCellValue(col, 0)
        Else
            AdvBandedGridView1.SetFocusedRowCellValue(col, value)
        End If
    End Sub
    ''' <summary>
    ''' Appends twelve rows for theyear without removing existing ones, so the grid is cleared
    ''' beforehand, as the navigation click does. Each month runs fourteen separate queries, all
    ''' filtered on the current _CompanyCode and on the month and year of Invoice_Date.
    ''' </summary>
    Sub monthly(ByVal theyear As Integer)
        ' The flag is cleared first so the focus changes caused by AddNewRow don't redraw the
        ' chart from half-filled rows.
        AbleToAnimateLoad = False
        LoadedYear = theyear
        WaitStart()
        Dim db As New DataClasses1DataContext
        Dim monthName() As String = New String() {"January", "February", _
                    "March", "April", "May", "June", "July", "August", "September", _
                    "October", "November", "December"}
        ' Untyped, so it can hold either a count or a summed amount before being passed to
        ' section.
        Dim val
        For i = 1 To 12
            val = ""
            ' The new row becomes the focused row, so every SetFocusedRowCellValue and section
            ' call that follows targets it.
            AdvBandedGridView1.AddNewRow()
            ' The loop counter runs 1 to 12 to match Date.Month, so the name array is read at i -
            ' 1; for example, i = 3 gives "March".
            AdvBandedGridView1.SetFocusedRowCellValue(colOf, monthName(i - 1))
            ' Counts the company's sale invoices dated in month i of theyear.
            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Select(Function(g) g.id).Count()
            section(colSale, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Grand_Total)
            section(colSale_Money, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_IGST)
            section(colSale_IGST, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_CGST)
            section(colSale_CGST, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_SGST)
            section(colSale_SGST, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_CESS)
            section(colSale_CESS, val)

            val = db.Sale_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_Tax)
            section(colSale_Tax, val)

            ' The purchase block mirrors the sale block above, run against Purchase_Invoices with
            ' the same filter.
            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Select(Function(g) g.id).Count()
            section(colPurchase, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Grand_Total)
            section(colPurchase_Money, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_IGST)
            section(colPurchase_IGST, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_CGST)
            section(colPurchase_CGST, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_SGST)
            section(colPurchase_SGST, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_CESS)
            section(colPurchase_CESS, val)

            val = db.Purchase_Invoices.Where(Function(g) g.Company_Code = _CompanyCode And Convert.ToDateTime(g.Invoice_Date).Month = i And Convert.ToDateTime(g.Invoice_Date).Year = theyear).Sum(Function(g) g.Total_Tax)
            section(colPurchase_Tax, val)

            ' Reads back the two tax totals just written to this row; for example, sale tax 500
            ' and purchase tax 300 give 200.
            section(colDifference, AdvBandedGridView1.GetFocusedRowCellValue(colSale_Tax) - AdvBandedGridView1.GetFocusedRowCellValue(colPurchase_Tax))
        Next
        ' Set only once all twelve rows exist, so later focus changes redraw the chart.
        AbleToAnimateLoad = True
        WaitStop()
    End Sub
    ''' <summary>
    ''' Adds a "Tax Return" category to the Startup form's ribbon, with a GSTR page holding three
    ''' button groups, and selects that page.
    ''' </summary>
    Public Sub RibbonStart()
        HideAllHeader()
        Dim rc_returns As New DevExpress.XtraBars.Ribbon.RibbonPageCategory("Tax Return", Color.FromArgb(204, 252, 88), True) With {.AutoStretchPageHeaders = True, .Name = "rc_returns"}
        Dim pg_gstr As DevExpress.XtraBars.Ribbon.RibbonPage
        pg_gstr = New DevExpress.XtraBars.Ribbon.RibbonPage("GSTR") With {.Name = "pg_gstr"}
        ' Any category already named rc_returns is removed first, so calling this again replaces
        ' the category instead of adding a second copy.
        For Each ribbonCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If ribbonCategory.Name = rc_returns.Name Then
                Startup.RibbonControl1.PageCategories.Remove(ribbonCategory)
                Exit For
            End If
        Next
        rc_returns.Pages.Add(pg_gstr)
        ' Create a page group.
        Dim rpg_gstr1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR 1") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim rpg_gstr2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR 2") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim rpg_gstr3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR 3") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim bi_summary As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Summary", .LargeGlyph = New Bitmap("Images\AutoSummarize.png"), .ImageIndex = 0}
        bi_summary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        ' Each button takes a fresh id from the ribbon's bar manager so its id doesn't clash with
        ' existing items.
        bi_summary.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_excel As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Excel", .Glyph = New Bitmap("Images\ExportExcel.png"), .ImageIndex = 1}
        bi_excel.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        bi_excel.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_csv As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "CSV", .Glyph = New Bitmap("Images\FormExportToExcel.png"), .ImageIndex = 2}
        bi_csv.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        bi_csv.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_json As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Json", .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .ImageIndex = 3}
        bi_json.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        bi_json.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_crossCheck_gstr1 As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Cross" & vbCrLf & "Check", .LargeGlyph = New Bitmap("Images\CrossReferenceInsert.png"), .ImageIndex = 0}
        bi_crossCheck_gstr1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        bi_crossCheck_gstr1.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_crossCheck_gstr2 As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Cross" & vbCrLf & "Check", .LargeGlyph = New Bitmap("Images\SubformMenu.png"), .ImageIndex = 0}
        bi_crossCheck_gstr2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        bi_crossCheck_gstr2.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bi_crossCheck_gstr3 As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "B", .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .ImageIndex = 0}
        bi_crossCheck_gstr3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        bi_crossCheck_gstr3.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' Add command buttons to the group.
        rpg_gstr1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bi_summary, bi_excel, bi_csv, bi_json})
        rpg_gstr2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bi_crossCheck_gstr1, bi_crossCheck_gstr2})
        rpg_gstr3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bi_crossCheck_gstr3})

        pg_gstr.Groups.Add(rpg_gstr1)
        pg_gstr.Groups.Add(rpg_gstr2)
        pg_gstr.Groups.Add(rpg_gstr3)

        ' The category is added only after its page, groups and buttons are assembled, and then
        ' its page is made the selected one.
        Startup.RibbonControl1.PageCategories.Add(rc_returns)
        Startup.RibbonControl1.SelectedPage = pg_gstr
    End Sub
    Private Sub MonthlyReport_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        AdvBandedGridView1.OptionsView.EnableAppearanceOddRow = True
        AdvBandedGridView1.OptionsView.EnableAppearanceEvenRow = True


        ' Picks the navigation item from the current year, falling back to NavigationBarItem3 for
        ' any year not matched here.
        If Today.Year = 2017 Then
            OfficeNavigationBar1.SelectedItem = NavigationBarItem1
        ElseIf Today.Year = 2018 Then
            OfficeNavigationBar1.SelectedItem = NavigationBarItem2
        Else
            OfficeNavigationBar1.SelectedItem = NavigationBarItem3
        End If
        ' Loads the current calendar year before the ribbon is built and the animation is stopped.
        monthly(Today.Year)

        RibbonStart()
        StopAnimation()
    End Sub
    Private Sub AdvBandedGridView1_RowCountChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AdvBandedGridView1.RowCountChanged
        ' Runs on every added or removed row, so during monthly the columns are refitted after
        ' each month is appended.
        AdvBandedGridView1.BestFitColumns()
    End Sub


    Private Sub AdvBandedGridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles AdvBandedGridView1.FocusedRowChanged
        ' Series 0 gets the focused month's sale taxes and series 1 its purchase taxes; each
        ' series is cleared and then refilled with the same four labels in the same order.
        If AbleToAnimateLoad = True Then
            Try
                ChartControl1.Series(0).Points.Clear()
                ChartControl1.Series(0).Points.Add(New SeriesPoint("IGST", GetRowValue(AdvBandedGridView1, colSale_IGST)))
                ChartControl1.Series(0).Points.Add(New SeriesPoint("SGST", GetRowValue(AdvBandedGridView1, colSale_SGST)))
                ChartControl1.Series(0).Points.Add(New SeriesPoint("CGST", GetRowValue(AdvBandedGridView1, colSale_CGST)))
                ChartControl1.Series(0).Points.Add(New SeriesPoint("CESS", GetRowValue(AdvBandedGridView1, colSale_CESS)))

                ChartControl1.Series(1).Points.Clear()
                ChartControl1.Series(1).Points.Add(New SeriesPoint("IGST", GetRowValue(AdvBandedGridView1, colPurchase_IGST)))
                ChartControl1.Series(1).Points.Add(New SeriesPoint("SGST", GetRowValue(AdvBandedGridView1, colPurchase_SGST)))
                ChartControl1.Series(1).Points.Add(New SeriesPoint("CGST", GetRowValue(AdvBandedGridView1, colPurchase_CGST)))
                ChartControl1.Series(1).Points.Add(New SeriesPoint("CESS", GetRowValue(AdvBandedGridView1, colPurchase_CESS)))

            Catch ex As Exception

            End Try
        End If

        ' Runs whatever the flag's value. The query parameters are set by position: 0 is the
        ' company code, 1 the month's first day and 2 its last day.
        Try
            SqlDataSource1.Queries.Item(0).Parameters.Item(0).Value = _CompanyCode
            ' Row handle 0 is January, so handle h maps to month h + 1; a handle outside 0 to 11
            ' makes the Date constructor throw, and the surrounding Catch absorbs that.
            Dim FromMonth As Date = New Date(LoadedYear, AdvBandedGridView1.FocusedRowHandle + 1, 1)
            ' In a leap year, handle 1 gives February 1; adding a month gives March 1, and
            ' stepping back a day gives February 29.
            Dim ToMonth As Date = FromMonth.AddMonths(+1).AddDays(-1)
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries.Item(0).Parameters.Item(1).Value = FromMonth
            SqlDataSource1.Queries.Item(0).Parameters.Item(2).Value = ToMonth
            SqlDataSource1.Fill()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        ' Multi-select is turned on so that SelectAll covers every row before the bulk delete.
        AdvBandedGridView1.OptionsSelection.MultiSelect = True
        AdvBandedGridView1.SelectAll()
        AdvBandedGridView1.DeleteSelectedRows()

        ' Then deletes, by handle, any rows that RowCount still reports.
        For i As Integer = 0 To AdvBandedGridView1.RowCount - 1
            AdvBandedGridView1.DeleteRow(i)
        Next


        ' Val reads the leading digits of the item's caption, so a caption of four digits parses
        ' to that year, while a caption not starting with digits gives 0.
        monthly(Val(OfficeNavigationBar1.SelectedItem.Text))
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Focuses the row for the current month (in July, handle 6) and then stops the timer, so
        ' each start fires it only once.
        AdvBandedGridView1.FocusedRowHandle = Month(Now) - 1
        Timer1.Stop()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
