' Builds a monthly customer turnover report: a form whose grid is filled from a SQL data source
' for one company and one month, with its own ribbon category for printing, previewing, exporting,
' refreshing and changing the grid view. On load, work is marshalled to the UI thread. There it
' sets the month picker, fills the item table, builds the ribbon page and runs the first query, in
' that order. Ribbon buttons, the search button and the clear-sort, clear-group and clear-filter
' buttons all funnel into refresh, which re-runs the query with the current company code and
' month. Export writes the grid to an .xls file and logs failures to a text file under the startup
' folder.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Public Class MonthlyCustomerTurnovereReport
  ''' <summary>
  ''' Builds a ribbon category and page from two-element caption/name arrays. Index 0 is the caption
  ''' shown and index 1 is the name used to find it later. The new category is added to the shared
  ''' Startup ribbon and its page is selected.
  ''' </summary>
  Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
    Call HideAllHeader()
    Dim category As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
    category.AutoStretchPageHeaders = True
    category.Name = CategoryCaptionAndName(1)
    Dim page As New RibbonPage(PageCaptionAndName(0))
    page.Name = PageCaptionAndName(1)
    ' Removes at most one existing category with the same name before adding the new one, so
    ' loading the form again replaces its category instead of stacking a duplicate.
    For Each ct As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
      If ct.Name = category.Name Then
        Startup.RibbonControl1.PageCategories.Remove(ct)
        Exit For
      End If
    Next
    category.Pages.Add(page)
    Dim QuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
    ' Each item takes a fresh id from the ribbon's bar manager, so ids stay unique across all
    ' items on the shared ribbon.
    QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId
    QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
    AddHandler QuickPrint.ItemClick, AddressOf PrintReport
    Dim ExportItem As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
    ExportItem.Glyph = New Bitmap("Images\SaveHollow.png")
    Dim PDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
    PDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
    PDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
    Dim Report As New BarButtonItem With {.Caption = "Report"}
    Report.Id = Startup.RibbonControl1.Manager.GetNewItemId
    Report.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
    ' With a drop-down style that does not act as a drop-down, clicking the button itself raises
    ' ItemClick, which opens the print preview.
    Report.ButtonStyle = BarButtonStyle.DropDown
    Report.ActAsDropDown = False
    AddHandler Report.ItemClick, AddressOf ShowReportPreview
    Dim ReportMenu As New PopupMenu(Startup.RibbonControl1.Manager)
    Dim QuickPrint1 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
    QuickPrint1.Id = Startup.RibbonControl1.Manager.GetNewItemId
    QuickPrint1.Glyph = New Bitmap("Images\PrintListRange (2).png")
    AddHandler QuickPrint1.ItemClick, AddressOf PrintFromMenu
    Dim ExportItem1 As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
    ExportItem1.Glyph = New Bitmap("Images\SaveHollow.png")
    Dim PDF1 As New BarButtonItem With {.Caption = "PDF"}
    PDF1.Id = Startup.RibbonControl1.Manager.GetNewItemId
    PDF1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
    ExportItem1.AddItems(New BarItem() {PDF1})
    ReportMenu.ItemLinks.AddRange(New BarItem() {QuickPrint1})

    ExportItem.AddItems(New BarItem() {PDF})

    Dim Action As New RibbonPageGroup("Action") With {
          .ShowCaptionButton = False, .AllowTextClipping = False
      }
    ' Only Report goes into the Action group; the other items built above are placed in no group
    ' here.
    Action.ItemLinks.AddRange(New BarItem() {Report})
    Dim RefreshItem As New DevExpress.XtraBars.BarButtonItem
    RefreshItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
    RefreshItem.Caption = "Refresh"
    RefreshItem.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
    Dim RefreshGroup As New RibbonPageGroup("Refresh") With {
        .ShowCaptionButton = False, .AllowTextClipping = False
    }
    RefreshGroup.ItemLinks.AddRange(New BarItem() {RefreshItem})
    AddHandler RefreshItem.ItemClick, AddressOf RefreshReport
    Dim ExportGroup As New RibbonPageGroup("Export To Excel") With {
        .ShowCaptionButton = False, .AllowTextClipping = False
    }
    Dim Excel As New DevExpress.XtraBars.BarButtonItem
    Excel.Id = Startup.RibbonControl1.Manager.GetNewItemId
    Excel.Caption = "Export To Excel"
    Excel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
    AddHandler Excel.ItemClick, AddressOf ExportReport
    ExportGroup.ItemLinks.AddRange(New BarItem() {Excel})
    Dim clearsort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
    clearsort.Id = Startup.RibbonControl1.Manager.GetNewItemId
    clearsort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
    AddHandler clearsort.ItemClick, AddressOf ClearSortAndRefresh
    Dim cleargroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
    cleargroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
    cleargroup.Glyph = ImageCollection1.Images("GroupItems.png")
    AddHandler cleargroup.ItemClick, AddressOf ClearGroupAndRefresh
    Dim clearfilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
    clearfilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
    clearfilter.Glyph = ImageCollection1.Images("FilterClear.png")
    AddHandler clearfilter.ItemClick, AddressOf ClearFilterAndRefresh
    Dim Additional As New RibbonPageGroup("Additional") With {
       .ShowCaptionButton = False, .AllowTextClipping = False
    }
    Additional.ItemLinks.AddRange(New BarItem() {cleargroup, clearsort, clearfilter})

    ' Starts as False, so the check box matches its handler's mapping, where False leaves fixed
    ' groups off.
    Dim fixedgroup As New BarEditItem With {.EditValue = False, .EditWidth = 110}
    fixedgroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
    fixedgroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
    fixedgroup.Edit.Appearance.BackColor = Color.Transparent
    AddHandler fixedgroup.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' The editor's new value True turns fixed groups on;
                                                   ' the box starts unticked, as the grid starts with
                                                   ' them off.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                     GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                     GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                                 End Sub
    ' Starts as True, so the check box matches the footer being shown.
    Dim ShowFooter As New BarEditItem With {.EditValue = True, .EditWidth = 110}
    ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
    ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
    ShowFooter.Edit.Appearance.BackColor = Color.Transparent
    AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' Reads the editor's new value: True shows the
                                                   ' footer, False hides it, starting from True as the
                                                   ' designer shows the footer.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                     GridView1.OptionsView.ShowFooter = True
                                                   Else
                                                     GridView1.OptionsView.ShowFooter = False
                                                   End If
                                                 End Sub
    ' Starts as True, and the handler below reads the bar item's EditValue rather than the
    ' sender's value.
    Dim SmoothScroll As New BarEditItem With {.EditValue = True, .EditWidth = 110}
    SmoothScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId
    SmoothScroll.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
    SmoothScroll.Edit.Appearance.BackColor = Color.Transparent
    AddHandler SmoothScroll.Edit.EditValueChanged, Sub()
                                                     ' Same inverted mapping as the fixed group check
                                                     ' item, starting from True.
                                                     If SmoothScroll.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                     Else
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                     End If
                                                   End Sub

    Dim View As New RibbonPageGroup("View") With {
          .ShowCaptionButton = False, .AllowTextClipping = False
      }
    View.ItemLinks.AddRange(New BarItem() {ShowFooter, fixedgroup, SmoothScroll})

    ' Groups appear on the page in this array order, left to right.
    page.Groups.AddRange(New RibbonPageGroup() {Action, RefreshGroup, ExportGroup, View, Additional})
    Startup.RibbonControl1.PageCategories.Add(category)
    ' The category is added before the page is selected, because the page can only be selected
    ' once it belongs to the ribbon.
    Startup.RibbonControl1.SelectedPage = page
  End Sub


  'Export To Excel Sheet
  Private Sub ExporttoItem()
    Try
      ' With zero rows nothing happens: no dialog opens and no message is shown.
      If GridView1.RowCount > 0 Then
        SaveFileDialog1.Filter = "Excel File|*.xls"
        SaveFileDialog1.Title = "ExportToMonthlyTurnoverRpt"
        ' The default name ends with day_month_year followed by hour_minute. "hh" is a 12-hour
        ' clock without an AM/PM marker.
        SaveFileDialog1.FileName = "ExportToMonthlyTurnoverRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
          If SaveFileDialog1.FileName.Length > 0 Then
            GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
          End If
          ' The open prompt shows whenever the dialog returned OK. Process.Start opens the saved
          ' file with whatever program is associated with .xls.
          If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Process.Start(SaveFileDialog1.FileName.ToString)
          End If
        End If
      End If
    Catch ex As Exception
      ' Failures are appended to Setting\log.txt under the startup path, not shown to the user.
      File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
    End Try
  End Sub

  ''' <summary>
  ''' Re-runs the report query. Parameter 0 is the company code and parameter 1 is the chosen month
  ''' as two-digit month, hyphen, four-digit year. Callers must have set DateEdit1 first, since its
  ''' value is read each time.
  ''' </summary>
  Sub refresh()
    ' The XpoProvider prefix tells the DevExpress data source which database provider to use. The
    ' connection string is rebuilt from settings on every refresh.
    SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
    SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
    SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime.ToString("MM-yyyy")
    ' Fill runs the query and reloads the grid's data; sort, group and filter settings on the view
    ' are not reset by it.
    SqlDataSource1.Fill()
  End Sub

  Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
    Try
      ' The body runs in a background task, but everything inside is invoked on the form's UI
      ' thread, since it touches controls and the shared ribbon.
      Task.Run(Sub()
                 Invoke(New Action(Sub()
                                     ' The month picker must be set before refresh below, which
                                     ' reads it for the query's month parameter.
                                     DateEdit1.DateTime = Date.Now.ToString("MM-yyyy")
                                     ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
                                     ' The category name "ctrMonthlyTurnoverReport" is the key
                                     ' CreateOwnPage uses to remove an earlier copy of this
                                     ' category.
                                     CreateOwnPage({"MonthlyTurnoverReport", "ctrMonthlyTurnoverReport"}, Color.FromArgb(146, 200, 152), {"Monthly Turnover Report", "pagesforMonthlyTurnoverReport"})
                                     refresh()
                                     ' StopAnimation is called after the first query has been
                                     ' filled.
                                     StopAnimation()
                                   End Sub))
               End Sub)
    Catch ex As Exception
      File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
    End Try
  End Sub

  ''' <summary>
  ''' The search button re-runs the query for the month currently in DateEdit1. Errors are logged to
  ''' the same file as on load.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    Try
      refresh()
    Catch ex As Exception
      File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
    End Try
  End Sub

  ''' <summary>
  ''' Prints the grid directly, without a preview. It handles the ribbon's Quick Print item.
  ''' </summary>
  Private Sub PrintReport()
    GridView1.Print()
  End Sub
  Private Sub ShowReportPreview()
    GridView1.ShowPrintPreview()
  End Sub

  ''' <summary>
  ''' Handles the menu's Quick Print item and does the same as PrintReport.
  ''' </summary>
  Private Sub PrintFromMenu()
    GridView1.Print()
  End Sub

  Private Sub RefreshReport()
    refresh()
  End Sub

  Private Sub ExportReport()
    ExporttoItem()
  End Sub


  ''' <summary>
  ''' Clears the view's sort order and then re-queries, so the grid shows fresh rows in their
  ''' unsorted order.
  ''' </summary>
  Private Sub ClearSortAndRefresh()
    GridView1.ClearSorting()
    refresh()
  End Sub
  ''' <summary>
  ''' Removes all grouping before reloading the data.
  ''' </summary>
  Private Sub ClearGroupAndRefresh()
    GridView1.ClearGrouping()
    refresh()
  End Sub
  Private Sub ClearFilterAndRefresh()
    ' Setting the filter string to empty removes every active column filter before the reload.
    GridView1.ActiveFilterString = ""
    refresh()
  End Sub
End Class
