' Shows a salesman-wise sales report in a DevExpress grid, filled from an SQL data source for the
' current company and a date range. On load both dates are set to today, a dedicated ribbon
' category is built with action, refresh, export, view and clear groups, and the data is queried.
' Ribbon buttons route to handlers that preview or print the grid, export it to an Excel file, or
' reset sorting, grouping or filtering and then re-run the query through refresh. Errors from
' load, search and export are appended to log.txt in the Setting folder under the application's
' startup path.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Public Class SalesManWiseReport
    ''' <summary>
    ''' Each string array holds a caption at index 0 and a Name at index 1. The category Name is the
    ''' key used to find a category left by an earlier opening of the form. That category is removed
    ''' so the ribbon gets a replacement rather than a duplicate. Every item Id comes from the
    ''' shared ribbon manager's GetNewItemId so it cannot collide with items other forms added.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim rpcCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim rpCategoryPages As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        Dim existingCategory As RibbonPageCategory = Nothing
        ' The search runs over TotalPageCategory.Collection, but removal happens on
        ' PageCategories. If several categories share the name, the last match wins and only that
        ' one is removed.
        For Each value As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If value.Name = rpcCategory.Name Then
                existingCategory = value
            End If
        Next
        If existingCategory IsNot Nothing Then
            Startup.RibbonControl1.PageCategories.Remove(existingCategory)
        End If
        rpcCategory.Pages.Add(rpCategoryPages)
        Dim bbiReport As BarButtonItem = New BarButtonItem With {.Caption = "Report"}
        bbiReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' The relative image path resolves against the process's current directory. A missing file
        ' throws inside CreateOwnPage, which the load lambda's Try catches and reports.
        bbiReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' Check style makes each click toggle the button's pressed state. Report_ItemClick opens
        ' the preview whatever that state is.
        bbiReport.ButtonStyle = BarButtonStyle.Check
        bbiReport.ActAsDropDown = False
        AddHandler bbiReport.ItemClick, AddressOf Report_ItemClick

        Dim pmenu As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim bbiQuickPrint As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        bbiQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bbiQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler bbiQuickPrint.ItemClick, AddressOf bbiQuickPrint1_ItemClick

        Dim bsiExportTo As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bsiExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim bbiPdf As BarButtonItem = New BarButtonItem With {.Caption = "PDF"}
        bbiPdf.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bbiPdf.AllowStubGlyph = DefaultBoolean.True
        bsiExportTo.AddItems(New BarButtonItem() {bbiPdf})
        pmenu.ItemLinks.AddRange(New BarItem() {bbiQuickPrint})

        Dim rgActions As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rgActions.ItemLinks.AddRange(New BarItem() {bbiReport})
        Dim bbirefresh As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        Dim rgRefrsh As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rgRefrsh.ItemLinks.AddRange(New BarItem() {bbirefresh})
        AddHandler bbirefresh.ItemClick, AddressOf bbirefresh_ItemClick
        Dim rgExportFile As New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim BtnMakeInvoice As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        AddHandler BtnMakeInvoice.ItemClick, AddressOf bbiExportType1_ItemClick
        rgExportFile.ItemLinks.AddRange(New BarItem() {BtnMakeInvoice})
        ' Glyphs for the clear buttons are looked up by key in ImageCollection1, so the key
        ' strings must match the names stored in that collection.
        Dim bbiClearSort As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        bbiClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler bbiClearSort.ItemClick, AddressOf bbiClearSort_ItemClick
        Dim bbiClearGroup As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        bbiClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler bbiClearGroup.ItemClick, AddressOf bbiClearGroup_ItemClick
        Dim bbiClearFilter As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        bbiClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler bbiClearFilter.ItemClick, AddressOf bbiClearFilter_ItemClick
        Dim rgClear As RibbonPageGroup = New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rgClear.ItemLinks.AddRange(New BarItem() {bbiClearGroup, bbiClearSort, bbiClearFilter})

#Region "Ribbon View Tab Functions"
        ' The handler reads the value from sender, the in-place check editor that raises
        ' EditValueChanged. It only runs on a change, so the starting EditValue of False is not
        ' pushed to the grid when the item is created.
        Dim rbeShowFooter As BarEditItem = New BarEditItem With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Fixed Group Top", .AllowFocused = False}}
        rbeShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler rbeShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                             Else
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                             End If
                                                         End Sub
        ' Checking this box sets GridView1.OptionsView.ShowFooter to True, and unchecking it sets
        ' it to False; the initial True is not applied until the first change.
        Dim rbeGroupPanel As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Show Footer", .AllowFocused = False}}
        rbeGroupPanel.Edit.Appearance.BackColor = Color.Transparent
        AddHandler rbeGroupPanel.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 GridView1.OptionsView.ShowFooter = True
                                                             Else
                                                                 GridView1.OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub
        Dim rbeSmoothNavigation As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Smooth Scrolling", .AllowFocused = False}}
        rbeSmoothNavigation.Edit.Appearance.BackColor = Color.Transparent
        ' This handler reads the BarEditItem's EditValue instead of sender. An unchecked value
        ' sets AllowPixelScrolling to True, and a checked one sets it to False.
        AddHandler rbeSmoothNavigation.Edit.EditValueChanged, Sub()
                                                                   If rbeSmoothNavigation.EditValue = False Then
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                   Else
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                   End If
                                                               End Sub
        Dim rgView As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rgView.ItemLinks.AddRange(New BarItem() {rbeGroupPanel, rbeShowFooter, rbeSmoothNavigation})
#End Region

        ' The array order fixes the left-to-right order of the groups on the page. The category is
        ' added only after its page is complete, and selecting the page brings it to the front.
        rpCategoryPages.Groups.AddRange(New RibbonPageGroup() {rgActions, rgRefrsh, rgExportFile, rgView, rgClear})
        Startup.RibbonControl1.PageCategories.Add(rpcCategory)
        Startup.RibbonControl1.SelectedPage = rpCategoryPages
    End Sub
    ''' <summary>
    ''' Nothing happens when the grid has no rows. The default name ends with the date and time; hh
    ''' is a 12-hour field with no AM/PM marker, so 14:05 gives "02_05".
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOSALESMANWISEREPORT"
                SaveFileDialog1.FileName = "EXPORTTOSALESMANWISEREPORT" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    ' The export writes the grid's current view, so any grouping, sorting and
                    ' filtering applied in the grid carry into the file.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens it in the application associated
                        ' with its extension.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The message and part of the stack trace are appended to the log, and no message box
            ' is shown, so a failed export is silent to the user.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "EXPORT TO SALESMANWISEREPORT" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' "XpoProvider=MSSqlServer;" is prepended to the stored connection string so the DevExpress
    ''' data source knows which provider to use. Parameters are set by position: 0 is the company
    ''' code, 1 the start date and 2 the end date. This order must match the order of parameters in
    ''' the first query.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill re-runs the query with these values and reloads the data the grid is bound to.
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' The chart is cleared and given one Bar-type series with no points. The label pattern shows
    ''' argument and value as "{A} : {V}".
    ''' </summary>
    Private Sub ChartFill(sender As Object)
        Try
            ChartControl1.Series.Clear()
            Dim series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("A Pie Series", DevExpress.XtraCharts.ViewType.Bar)
            ChartControl1.Series.Add(series1)

            series1.Label.TextPattern = "{A} : {V}"
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Monthly Chart ChartFill  " & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Setting the dates comes before CreateOwnPage and refresh, so the first query uses today as
    ''' both start and end date.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run only hands the work straight back through Invoke, so everything below runs
            ' on the UI thread. The surrounding Try covers starting the task. An exception inside
            ' the lambda is caught by its own Try, not by this Catch.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        DateEdit1.DateTime = Now.Date
                                        DateEdit2.DateTime = Now.Date
                                        ' The first array names the ribbon category and the second
                                        ' names its page. Reopening the form reuses
                                        ' "ctrSalesManWiseReport", which is what lets
                                        ' CreateOwnPage replace the old category.
                                        CreateOwnPage({"SalesManWiseReport", "ctrSalesManWiseReport"}, Color.FromArgb(146, 200, 152), {"Sale's Man Wise Report", "pagesforSalesManWiseReport"})
                                        refresh()
                                        ' StopAnimation is called on both the success and the
                                        ' failure path, so the global animation is ended either
                                        ' way.
                                        GlobalModule.StopAnimation()
                                    Catch ex As Exception
                                        ' The error is logged with the full exception text and
                                        ' also shown to the user. This differs from the export and
                                        ' search handlers, which only log.
                                        GlobalModule.StopAnimation()
                                        IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES MAN WISE REPORT LOAD" + Environment.NewLine + ex.ToString)
                                        MessageBox.Show(ex.Message, "Sale's Man Wise Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES MAN WISE REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button re-runs the query with whatever dates are currently in the two date
    ''' editors.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES MAN WISE REPORT SEARCH" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The print preview is built from the grid view, so it reflects the grid's current layout and
    ''' rows.
    ''' </summary>
    Private Sub Report_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub bbiQuickPrint1_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub bbirefresh_ItemClick(sender As Object, e As ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub bbiExportType1_ItemClick(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub
    ''' <summary>
    ''' After sorting is cleared, refresh queries the database again, so the grid reloads fresh rows
    ''' rather than just resorting the old ones.
    ''' </summary>
    Private Sub bbiClearSort_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub bbiClearGroup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Grouping is removed first, and refresh then reloads the data into the ungrouped view.
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub bbiClearFilter_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty ActiveFilterString removes every column filter at once, and refresh then
        ' re-queries with the same company and dates.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

End Class
