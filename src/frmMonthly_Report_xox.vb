' Loads a company's sale and purchase invoice data for one selected year, charts the tax totals of
' each as a pie, and adds a Tax Return ribbon page whose buttons open GSTR forms. Load builds the
' ribbon page, labels the five year items and selects the current year, then fills both data
' sources and draws the charts. The selected year item's text is the year parameter for both
' queries and for every form the ribbon opens, while str_Month is their month. Picking a year
' refills the data, picking a month filters both grids, and both paths end by redrawing the charts
' from grid summaries.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports ComponentFreeLayout
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.DXperience.Demos
Public Class frmMonthly_Report_xox
    ''' <summary>
    ''' Month name passed to every GSTR form the ribbon opens. It starts as today's month, a month
    ''' link in NavBarControl1 replaces it, and "All" resets it to today's month.
    ''' </summary>
    Dim str_Month As String = Date.Today.ToString("MMMM")

    ''' <summary>
    ''' Both sources take the same two parameters: the company code first, then the year text of the
    ''' selected navigation item. OfficeNavigationBar1 must therefore have a selected item before
    ''' this runs, which is why Load selects one before calling it.
    ''' </summary>
    Private Sub FillSqlDataSource()
        Try


            ' The stored connection string has the provider prefix put in front of it, so the data
            ' source knows to talk to SQL Server.
            Me.saleinvoicesource.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            Me.purchaseinvoicesource.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

            Me.saleinvoicesource.Queries(0).Parameters(0).Value = _CompanyCode
            Me.saleinvoicesource.Queries(0).Parameters(1).Value = OfficeNavigationBar1.SelectedItem.Text
            Me.saleinvoicesource.Fill()



            Me.purchaseinvoicesource.Queries(0).Parameters(0).Value = _CompanyCode
            Me.purchaseinvoicesource.Queries(0).Parameters(1).Value = OfficeNavigationBar1.SelectedItem.Text
            Me.purchaseinvoicesource.Fill()

        Catch ex As Exception
            ' Any failure while connecting or filling is appended to a log file under the startup
            ' folder and not rethrown, so the form stays open with whatever data it already had.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Chart Monthly Report Connetion " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


    End Sub
    ''' <summary>
    ''' Both arrays are read as caption at index 0 and name at index 1. The category is built on the
    ''' UI thread once Load has returned, and only shows once it is added at the end.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' Header hiding runs at once. Everything else is queued with BeginInvoke, so the ribbon is
        ' built only after the current handler (Load) has returned.
        HideAllHeader()
        BeginInvoke(New MethodInvoker(Sub()
                     Dim ribbonPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
                     Dim ribbonPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                     ' An existing category with the same name is removed first, so opening this
                     ' form again replaces the Tax Return category instead of adding a second
                     ' copy.
                     For Each pagecat As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                         If pagecat.Name = ribbonPageCategory.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(pagecat)
                             Exit For
                         End If
                     Next
                     Me.Invoke(Sub() Startup.RibbonControl1.SelectedPage = ribbonPage)
                     ribbonPageCategory.Pages.Add(ribbonPage)


#Region "page one"
                     ' Every button takes a fresh id from the main ribbon's manager so its ids
                     ' don't clash with items already in that ribbon.
                     Dim btn_Summary As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Summary", .LargeGlyph = ImageCollection1.Images("AutoSummarize.png")}
                     AddHandler btn_Summary.ItemClick, Sub()
                                                           ' The handlers read str_Month and the selected year
                                                           ' when clicked, not when the button is built, so the
                                                           ' form opens for whatever month and year are
                                                           ' selected at that moment. For example, with year
                                                           ' item "2024" and month link "April" picked, it gets
                                                           ' "April" and 2024.
                                                           Child(New frmGSTR_1_Summary(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text)), False)
                                                       End Sub
                     Dim btn_Excel As New BarButtonItem With {.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Excel", .Glyph = ImageCollection1.Images("ExportExcel.png")}
                     AddHandler btn_Excel.ItemClick, Sub()
                                                         ' CSV and Excel open the same form with the same
                                                         ' "Excel" mode. The only difference is this shared
                                                         ' EditRecordInvoiceID value: empty here, "csv" in
                                                         ' the CSV handler.
                                                         EditRecordInvoiceID = ""
                                                         Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Excel"), False)
                                                     End Sub
                     Dim btn_csv As New BarButtonItem With {.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "CSV", .Glyph = ImageCollection1.Images("FormExportToExcel.png")}
                     AddHandler btn_csv.ItemClick, Sub()
                                                       EditRecordInvoiceID = "csv"
                                                       Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Excel"), False)
                                                   End Sub
                     Dim btn_Json As New BarButtonItem With {.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Json", .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
                     AddHandler btn_Json.ItemClick, Sub()
                                                        ' The turnover form is shown first as a gate. The
                                                        ' JSON form opens only when that call returns
                                                        ' DialogResult.Yes; any other result stops here.
                                                        If Child(New frmTurnOver(), False) = DialogResult.Yes Then
                                                            Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Json"), False)
                                                        End If

                                                    End Sub
                     Dim RibbonPageGroup_sntl_Home_service As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR-1") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     RibbonPageGroup_sntl_Home_service.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_Summary, btn_Excel, btn_csv, btn_Json})

#End Region

#Region "page two"

                     ' Both GSTR-2 buttons are created disabled and get no click handler, so they
                     ' show in the group but do nothing.
                     Dim btn_CrossCheck As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Enabled = False, .Caption = "Cross" & vbNewLine & "Check", .LargeGlyph = ImageCollection1.Images("CrossReferenceInsert.png")}

                     Dim btn_Summary2 As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Enabled = False, .Caption = "Summary", .LargeGlyph = ImageCollection1.Images("SubformMenu.png")}
                     Dim RibbonPageGroup_sntl_Home_service2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR-2") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     RibbonPageGroup_sntl_Home_service2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_CrossCheck, btn_Summary2})
#End Region


#Region "page three"

                     Dim btn_B As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "B", .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
                     AddHandler btn_B.ItemClick, Sub()
                                                     Child(New frmGSTR_3_B(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text)), False)

                                                 End Sub
                     Dim RibbonPageGroup_sntl_Home_service3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("GSTR-3") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     RibbonPageGroup_sntl_Home_service3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btn_B})
#End Region


                     ' Groups appear on the page in this order: GSTR-1, GSTR-2, GSTR-3.
                     ribbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup_sntl_Home_service, RibbonPageGroup_sntl_Home_service2, RibbonPageGroup_sntl_Home_service3})
                     ' The category joins the main ribbon last, after all pages, groups and
                     ' handlers are in place.
                     Me.Invoke(Sub() Startup.RibbonControl1.PageCategories.Add(ribbonPageCategory))
                 End Sub))
    End Sub
    ''' <summary>
    ''' Returns the value of the first summary item on the grid column with the same field name as
    ''' col. If that lookup throws, for example because the column has no summary, it logs the error
    ''' and returns 0. The caller then charts a zero instead of failing.
    ''' </summary>
    Public Function GetTotal(gridviewis As DevExpress.XtraGrid.Views.Grid.GridView, col As DevExpress.XtraGrid.Columns.GridColumn) As Object

        Try
            Return gridviewis.Columns(col.FieldName).Summary(0).SummaryValue
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Chart Monthly Report tot " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Return 0
        End Try


    End Function
    Private Sub frmMonthly_Report_xox_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The category and page names given here are the ones the duplicate check in
            ' CreateOwnPage matches against on later loads.
            CreateOwnPage({"Tax Return", "rctaxreturn"}, Color.FromArgb(113, 204, 205), {"GSTR", "page_gstr"})
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, False)
            GridMajorProperty(GridView2, True, GridDesign.SimpleWithHeader, False)
            ' Pie labels are set to show point values instead of percentages.
            ChartControl1.Series(0).Label.PointOptions.PointView = DevExpress.XtraCharts.PointView.Values
            ChartControl2.Series(0).Label.PointOptions.PointView = DevExpress.XtraCharts.PointView.Values
            ' The five year items are the last five years, the current one selected.
            Dim years = {NavigationBarItem2, NavigationBarItem3, NavigationBarItem4, NavigationBarItem5, NavigationBarItem1}
            ' The items are filled oldest first. NavigationBarItem2 gets the year four back from
            ' now, and NavigationBarItem1, placed last in the array, gets the current year.
            For k = 0 To 4 : years(k).Text = CStr(Now.Year - 4 + k) : Next
            ' Selecting the current year here must happen before FillSqlDataSource, which reads
            ' the selected item's text as its year parameter.
            OfficeNavigationBar1.SelectedItem = NavigationBarItem1
            FillSqlDataSource()
            StopAnimation()
            ChartFill(sender)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Chart Monthly Report Load " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        Try


            ' "All" clears both grid filters. Any other link caption is used as a month name in a
            ' filter on the Months column, e.g. "April" gives Months='April' on both grids.
            If e.Link.Caption = "All" Then
                GridView1.ActiveFilterString = ""
                GridView2.ActiveFilterString = ""
                str_Month = Date.Today.ToString("MMMM")
            Else
                GridView1.ActiveFilterString = "Months='" & e.Link.Caption & "'"
                GridView2.ActiveFilterString = "Months='" & e.Link.Caption & "'"
                str_Month = e.Link.Caption
            End If
            ' The charts are rebuilt after the filter changes, so they are recomputed from the
            ' grids' current summary values.
            ChartFill(sender)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Monthly Chart NavBarControl1  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds both pies from the current grid summaries: sale totals from GridView1 and purchase
    ''' totals from GridView2. Each pie has four points, IGST, CGST, SGST and CESS, in that order.
    ''' </summary>
    Private Sub ChartFill(sender As Object)
        Try


#Region "Sale"


            ' The old series are cleared first so repeated calls replace the pie instead of
            ' stacking another series on top.
            ChartControl1.Series.Clear()
            Dim IGST As Double = 0
            Dim CGST As Double = 0
            Dim SGST As Double = 0
            Dim CESS As Double = 0

            IGST = Convert.ToDouble(GetTotal(GridView1, colIGST))
            CGST = Convert.ToDouble(GetTotal(GridView1, colCGST))
            SGST = Convert.ToDouble(GetTotal(GridView1, colSGST))
            CESS = Convert.ToDouble(GetTotal(GridView1, colCESS))

            Dim saleTaxSeries As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("A Pie Series", DevExpress.XtraCharts.ViewType.Pie)

            saleTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("IGST", New Double() {IGST}))
            saleTaxSeries.View.Color = Color.Yellow
            saleTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("CGST", New Double() {CGST}))
            saleTaxSeries.View.Color = Color.Red
            saleTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("SGST", New Double() {SGST}))
            saleTaxSeries.View.Color = Color.Green
            saleTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("CESS", New Double() {CESS}))
            saleTaxSeries.View.Color = Color.Blue
            ChartControl1.Series.Add(saleTaxSeries)
            ' Labels read as point name and value, e.g. "IGST : 1200".
            saleTaxSeries.Label.TextPattern = "{A} : {V}"

#End Region

#Region "Purchase"


            ChartControl2.Series.Clear()
            Dim IGST1 As Double = 0
            Dim CGST1 As Double = 0
            Dim SGST1 As Double = 0
            Dim CESS1 As Double = 0

            IGST1 = Convert.ToDouble(GetTotal(GridView2, colIGST1))
            CGST1 = Convert.ToDouble(GetTotal(GridView2, colCGST1))
            SGST1 = Convert.ToDouble(GetTotal(GridView2, colSGST1))
            CESS1 = Convert.ToDouble(GetTotal(GridView2, colCESS1))

            Dim purchaseTaxSeries As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("A Pie Series", DevExpress.XtraCharts.ViewType.Pie)

            purchaseTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("IGST", New Double() {IGST1}))
            purchaseTaxSeries.View.Color = Color.Yellow
            purchaseTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("CGST", New Double() {CGST1}))
            purchaseTaxSeries.View.Color = Color.Red
            purchaseTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("SGST", New Double() {SGST1}))
            purchaseTaxSeries.View.Color = Color.Green
            purchaseTaxSeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint("CESS", New Double() {CESS1}))
            purchaseTaxSeries.View.Color = Color.Blue


            ChartControl2.Series.Add(purchaseTaxSeries)
            purchaseTaxSeries.Label.TextPattern = "{A} : {V}"

            ' The label shows total sale tax minus total purchase tax, rounded to two places. For
            ' example, 1500.456 - 900.2 = 600.256, which shows as 600.26. A negative result means
            ' purchase tax was higher.
            lblDiffernet.Text = Math.Round(Convert.ToDouble(Convert.ToDouble(GetTotal(GridView1, colTax)) - Convert.ToDouble(GetTotal(GridView2, colTax1))), 2)


#End Region

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Monthly Chart ChartFill  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' A new year needs fresh data, so both sources are refilled with the new year parameter before
    ''' the charts are rebuilt from it. Any month filter already on the grids is left as it was.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        Try


            FillSqlDataSource()

            ChartFill(sender)

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Monthly Chart OfficeNavigationBar1  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
