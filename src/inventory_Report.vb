' Builds an inventory report screen: on load it adds its own colored category and page to the
' shared ribbon on Startup, then fills a grid from a SQL data source filtered by the current
' company code. Ribbon buttons made at runtime call handlers here that preview, print, export to
' PDF or Excel, refresh, and clear the grid's sort, grouping or filter, with each clear followed
' by a fresh query. Check boxes on the page switch grid view options directly. The page must be
' built on the UI thread before the first refresh. Failures while loading, exporting, searching or
' double-clicking are appended to log.txt in the Setting folder under the startup path instead of
' being shown.
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing
Imports Bunifu
Public Class inventory_Report
    ''' <summary>
    ''' Both string arrays are read as caption at index 0 and name at index 1, so each must hold at
    ''' least two entries. The whole ribbon tree is built first and attached only at the end, so an
    ''' exception anywhere, such as a missing image file, jumps to the Catch and leaves no
    ''' half-built category on the ribbon.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        Try
            ' HIDE ALL EXISTING TOTAL PAGES CATEGORIES
            GlobalModule.HideAllHeader()

            ''CREATE CATEGORY BEGIN
            Dim NewCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
            ' Page headers stretch to fill the category's width.
            NewCategory.AutoStretchPageHeaders = True
            ' The name, not the caption, is what the duplicate check below compares.
            NewCategory.Name = CategoryCaptionAndName(1)
            ''END CATEGORY

            ''BEGIN PAGE
            Dim NewPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
            NewPage.Name = PageCaptionAndName(1)
            ''END PAGE

            ''CHECK IF THE TOTAL PAGE CATEGORY IS EXISTING
            For Each cat As Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                ' A category left from an earlier load of this screen is removed so that reopening
                ' the report does not stack identical categories; only the first match is removed
                ' before the loop stops.
                If cat.Name = NewCategory.Name Then
                    Startup.RibbonControl1.PageCategories.Remove(cat)
                    Exit For
                End If
            Next

            ' The page goes into the new category now, but the category is added to the ribbon
            ' only near the end.
            NewCategory.Pages.Add(NewPage)

            ''New Toolbar
            Dim CreateReportToolbar As New DevExpress.XtraBars.BarButtonItem
            CreateReportToolbar.Caption = "Report"
            ' Each item gets its own id from the ribbon's bar manager, which is why every button
            ' below asks for a new one.
            CreateReportToolbar.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ' A relative path, so the Images folder is looked up from the current working
            ' directory; if the file is missing, the Bitmap constructor throws and page creation
            ' stops in the Catch.
            CreateReportToolbar.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")

            ' As a drop-down button that does not act as a pure drop-down, a click on its main
            ' part raises ItemClick (print preview), while the arrow opens the popup menu attached
            ' below.
            CreateReportToolbar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
            CreateReportToolbar.ActAsDropDown = False
            AddHandler CreateReportToolbar.ItemClick, AddressOf CreateReport_ItemClick
            ''End toolbar

            ''Begin Reports PopUpmenu
            Dim ReportPopup As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
            Dim QuickPrintButton As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
            QuickPrintButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            QuickPrintButton.Glyph = New Bitmap("Images\PrintListRange (2).png")
            AddHandler QuickPrintButton.ItemClick, AddressOf QuickPrint_ItemClick

            ' A sub-item opens a nested menu, here holding only the PDF entry.
            Dim ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
            ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
            Dim PDF As New BarButtonItem()
            PDF.Caption = "PDF"
            PDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            PDF.AllowStubGlyph = False
            ExportTo.AddItems(PDF)
            ' The handler exports the grid's current view, with its sorting, grouping and filter,
            ' to the chosen file. The default name adds a day, month, year, hour and minute stamp.
            ' Unlike the Excel export, it does not first check whether the grid has rows.
            AddHandler PDF.ItemClick, Sub()
                                          SaveFileDialog1.Filter = "PDF File|*.pdf"
                                          SaveFileDialog1.FileName = "ExportToInventoryRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                                          If SaveFileDialog1.ShowDialog() = DialogResult.OK Then GridView1.ExportToPdf(SaveFileDialog1.FileName)
                                      End Sub

            ReportPopup.ItemLinks.AddRange(New BarItem() {QuickPrintButton, ExportTo})
            ' The popup is tied to the Report button, so it is reached only through that button's
            ' arrow.
            CreateReportToolbar.DropDownControl = ReportPopup
            ''End Reports PopUpmenu

            ''BEGIN GROUP
            Dim ShowReportToolbar As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
            ShowReportToolbar.ShowCaptionButton = False
            ShowReportToolbar.AllowTextClipping = False
            ShowReportToolbar.ItemLinks.AddRange(New BarItem() {CreateReportToolbar})

            ''Refresh
            Dim RefreshButton = New DevExpress.XtraBars.BarButtonItem
            RefreshButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            RefreshButton.Caption = "Refresh"
            RefreshButton.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
            AddHandler RefreshButton.ItemClick, AddressOf Refresh_ItemClick
            Dim RefreshGp = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
            RefreshGp.ShowCaptionButton = False
            RefreshGp.AllowTextClipping = False
            RefreshGp.ItemLinks.AddRange(New BarItem() {RefreshButton})
            ''End

            ''export to excel
            Dim ExportExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
            ExportExcel.ShowCaptionButton = False
            ExportExcel.AllowTextClipping = False

            'Export Sub
            Dim btnExcel As New DevExpress.XtraBars.BarButtonItem
            btnExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            btnExcel.Caption = "Export To Excel"
            btnExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")

            AddHandler btnExcel.ItemClick, AddressOf ExportExcel_ItemClick
            ExportExcel.ItemLinks.AddRange(New BarItem() {btnExcel})
            'End Export Sub

            ''export to excel end

            Dim ClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
            ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ' This glyph and the two below come from the form's image collection by key rather
            ' than from disk.
            ClearSort.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png")
            AddHandler ClearSort.ItemClick, AddressOf ClearSort_ItemClick

            Dim ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
            ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ClearGroup.Glyph = Me.ImageCollection1.Images("GroupItems.png")
            AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick

            Dim ClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
            ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ClearFilter.Glyph = Me.ImageCollection1.Images("FilterClear.png")
            AddHandler ClearFilter.ItemClick, AddressOf ClearFilter_ItemClick

            Dim additionalTgp As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
            additionalTgp.ShowCaptionButton = False
            additionalTgp.AllowTextClipping = False
            additionalTgp.ItemLinks.AddRange(New BarItem() {ClearGroup, ClearSort, ClearFilter})

            ' The check starts unticked, as the grid starts with fixed groups off.
            Dim FixedGroupTop As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
            FixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            FixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
            FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
            AddHandler FixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                ' Reads the editor's new value; the bar item still
                                                                ' holds the old one here.
                                                                If Not CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                End If
                                                            End Sub

            ' Starts ticked, matching a grid that shows its footer; the handler below casts to
            ' GridView to reach OptionsView.
            Dim ShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
            ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
            ShowFooter.Edit.Appearance.BackColor = Color.Transparent
            AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 CType(GridView1, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowFooter = True
                                                             Else
                                                                 CType(GridView1, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub

            ' Starts ticked; turning it off makes the grid scroll by whole rows instead of by
            ' pixels.
            Dim SmoothScrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
            SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
            SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
            SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
            AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                                  If SmoothScrolling.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  End If
                                                              End Sub

            Dim ViewGp = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
            ViewGp.ShowCaptionButton = False
            ViewGp.AllowTextClipping = False
            ViewGp.ItemLinks.AddRange(New BarItem() {ShowFooter, FixedGroupTop, SmoothScrolling})

            ' The group order in this array is the left-to-right order on the page.
            NewPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {ShowReportToolbar, RefreshGp, ExportExcel, ViewGp, additionalTgp})
            ' Adding the fully built category last makes the page appear in one step.
            Startup.RibbonControl1.PageCategories.Add(NewCategory)
            ' Selecting the page brings the report's ribbon tab to the front as soon as it loads.
            Startup.RibbonControl1.SelectedPage = NewPage
            ''END GROUP
        Catch ex As Exception
            ' Writes a header line and the exception to the shared log, followed by the part of
            ' the stack trace that starts at its last letter c.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & "INVENTORY REPORT LOAD" & [Environment].NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub ExporttoItem()
        Try
            ' With no rows, nothing happens: no dialog and no file.
            If Me.GridView1.RowCount > 0 Then
                Me.SaveFileDialog1.Filter = "Excel File|*.xls"
                Me.SaveFileDialog1.Title = "ExportToInventoryRpt"
                ' The default file name uses the same day, month, year, hour and minute stamp as
                ' the PDF export.
                Me.SaveFileDialog1.FileName = "ExportToInventoryRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' Writes the legacy .xls format that matches the dialog filter.
                        CType(Me.GridView1, DevExpress.XtraGrid.Views.Grid.GridView).ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' Any answer other than Yes leaves the file saved but unopened.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                    ' Opens the saved file with whatever program the system links to its
                    ' extension.
                    Process.Start(SaveFileDialog1.FileName.ToString)
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & " INVENTORY REPORT  Export To " & [Environment].NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Called on first load, by the Refresh button, by the search button handler and after each
    ''' clear action, so every call reruns the whole query.
    ''' </summary>
    Public Sub refresh()
        ' The XpoProvider prefix names SQL Server as the provider the data source should use with
        ' the stored connection string.
        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The first parameter of the first query gets the company code, so only that company's
        ' rows are loaded; the query must declare at least one parameter.
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' Fill runs the query and reloads the data the grid is bound to.
        Me.SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The work runs after Load has returned but is marshalled back onto the UI thread,
            ' because the ribbon and grid may only be touched there. Exceptions raised inside it
            ' never reach this Catch: CreateOwnPage logs its own, a failed query is logged inside,
            ' and the animation is stopped either way.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' The category name given here is the one CreateOwnPage
                                        ' looks up, so a later load removes this category before
                                        ' adding its own.
                                        CreateOwnPage({"InventoryReport", "ctrInventoryReport"}, Color.FromArgb(146, 200, 152), {"Inventory Report", "pagesforInventoryReport"})
                                        ' Runs only after the page is built, so the ribbon exists
                                        ' before the data arrives.
                                        refresh()
                                    Catch ex As Exception
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & "INVENTORY REPORT LOAD" & [Environment].NewLine & ex.ToString())
                                    Finally
                                        ' Stops the busy animation whether the page and query
                                        ' worked or failed.
                                        GlobalModule.StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & "INVENTORY REPORT LOAD" & [Environment].NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & "INVENTORY REPORT SEARCH" & [Environment].NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            Dim itemId As Integer = 0
            ' Reads the Item column of the focused row and converts it to an integer.
            itemId = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Item"))
            ' Comparing with Nothing here is comparing with 0, so a row whose Item is 0 opens no
            ' detail screen.
            If Not itemId = Nothing Then
                ' Opens the detail report for that item through Child, with False as its second
                ' argument.
                Child(New inventoryDetail_Report(itemId), False)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", [Environment].NewLine & "INVENTORY REPORT DOUBLECLICK" & [Environment].NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Toolbar Property"

    Private Sub CreateReport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Opens a print preview of the grid as it stands, with its sorting, grouping and filter.
        Me.GridView1.ShowPrintPreview()
    End Sub

    Private Sub QuickPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Prints the grid without a preview.
        Me.GridView1.Print()
    End Sub


    Private Sub Refresh_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub

    Private Sub ExportExcel_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ExporttoItem()
    End Sub

    Private Sub ClearSort_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Removes all sort columns, then reruns the query so the grid is loaded again.
        GridView1.ClearSorting()
        refresh()
    End Sub


    Private Sub ClearGroup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Removes all group columns before reloading the data.
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string drops every column filter at once, and the data is reloaded
        ' after.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
#End Region


End Class
