' Shows one item's purchase data in a grid and gives the screen its own ribbon category for
' printing, exporting, refreshing and changing the view. On load, the item lookup table is filled
' for the current company, the ribbon page is built, and then refresh runs the purchase query. The
' query takes two parameters by position: the company code and the item selected in cmdItem.
' refresh is the one path that reloads data, so the search button, the ribbon Refresh button and
' every Clear command all end there. The ribbon buttons act on GridView1 directly (print, preview,
' Excel export, view options), so they reflect the grid's current sorting, grouping and filter.
Imports System.Configuration
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.Export
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Public Class SpecificItemPurchaseMatrixcs
    ''' <summary>
    ''' Both string arrays are read by position: index 0 is the visible caption and index 1 is the
    ''' control name. The category name is also the key used to find and replace an earlier copy of
    ''' this category on the shared Startup ribbon.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim category As DevExpress.XtraBars.Ribbon.RibbonPageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim page As DevExpress.XtraBars.Ribbon.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        ' Searches the ribbon's existing categories for one with the same name and removes it, so
        ' opening this screen again does not stack duplicate categories. Exit For leaves the loop
        ' straight after the removal instead of enumerating a collection that has just changed.
        ' Only the first match is removed.
        For Each pgeCategry As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If pgeCategry.Name = category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pgeCategry)
                Exit For
            End If
        Next


        ' The page is attached to the category now, but the category only reaches the ribbon near
        ' the end, after all groups are filled.
        category.Pages.Add(page)

        Dim btnQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Every item takes its Id from the shared ribbon manager's GetNewItemId, so ids stay
        ' distinct from items that other screens have already added to the same manager.
        btnQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyph bitmaps load from a path relative to the current working directory. If a file
        ' cannot be opened, the Bitmap constructor throws, and the exception ends up in the load
        ' handler's catch before the ribbon is finished.
        btnQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnQuickPrint.ItemClick, AddressOf BtnQuickPrint_ItemClick

        Dim BtnPrint As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BtnPrint.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim btnPrintShow As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        btnPrintShow.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        btnPrintShow.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        ' Report is a split button. ActAsDropDown = False makes a click on its main part raise
        ' ItemClick, which opens a print preview of the grid, while the arrow opens the popup menu
        ' assigned below.
        Dim btnReport As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        btnReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        btnReport.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        btnReport.ActAsDropDown = False
        AddHandler btnReport.ItemClick, AddressOf BtnReportExcel

        ' The popup menu hangs off the Report button and holds a second Quick Print item. Its
        ' handler prints the grid the same way the first one does.
        Dim marsPopupMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnQuickPrint1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQuickPrint1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnQuickPrint1.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnQuickPrint1.ItemClick, AddressOf BtnQuickPrintPopup_ItemClick
        Dim btnExportExcel1 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        btnExportExcel1.Glyph = New Bitmap("Images\SaveHollow.png")


        Dim btnPrintShow2 As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
        btnPrintShow2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPrintShow2.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        btnExportExcel1.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnPrintShow2})

        marsPopupMenu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnQuickPrint1})
        ' Linking the popup as DropDownControl is what makes the Report button's arrow show the
        ' Quick Print entry.
        btnReport.DropDownControl = marsPopupMenu
        BtnPrint.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnPrintShow})

        ' Action group: the Report split button is the only item placed in it.
        Dim GroupAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        GroupAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnReport})

        ' Refresh reruns the query with the current company and item, replacing the rows in the
        ' data source.
        Dim btnRefresh As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}

        Dim GroupRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        GroupRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRefresh})
        AddHandler btnRefresh.ItemClick, AddressOf BtnRefresh_ItemClick

        Dim GroupExport As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' Export To Excel calls ExporttoItem, which writes GridView1 as it is currently shown to
        ' an .xls file.
        Dim btnExportExcel As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        AddHandler btnExportExcel.ItemClick, AddressOf BtnExportExcel_ItemClick

        GroupExport.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnExportExcel})

        ' The three reset buttons take their glyphs from ImageCollection1 by key. Each handler
        ' undoes one grid setting and then calls refresh to reload the data.
        Dim btnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearSort.ItemClick, AddressOf btnClearSort1_ItemClick


        Dim btnClearGrouping As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        btnClearGrouping.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearGrouping.ItemClick, AddressOf btnClearGroup_ItemClick


        Dim btnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        btnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearFilter.ItemClick, AddressOf btnClearFilter_ItemClick

        Dim GroupReset As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        GroupReset.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnClearGrouping, btnClearSort, btnClearFilter})


#Region "View"
        'Fixed Group Top
        Dim grpView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' Fixed Group Top starts unchecked, matching a grid with fixed groups not yet switched on
        ' by this control.
        Dim FixedGroupTop As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
        FixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Fixed Group Top", .AllowFocused = False}
        FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            ' EditValue comes from the check editor as an
                                                            ' object, so CBool turns it into a Boolean before it
                                                            ' picks the AllowFixedGroups setting.
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                            Else
                                                                Me.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                            End If
                                                        End Sub

        ' The checkbox starts checked, as the designer sets ShowFooter on the grid. The two
        ' agree from the start.
        Dim ShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Show Footer", .AllowFocused = False}
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         ' Same pattern as Fixed Group Top: the checkbox
                                                         ' state is copied straight into the grid's
                                                         ' ShowFooter option whenever it changes.
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             Me.GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             Me.GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub

        Dim SmoothScrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Smooth Scrolling", .AllowFocused = False}
        SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                              If SmoothScrolling.EditValue = False Then
                                                                  Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                              Else
                                                                  Me.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                              End If
                                                          End Sub

        ' The item order in this array sets the order in the View group: Show Footer, then Fixed
        ' Group Top, then Smooth Scrolling.
        grpView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ShowFooter, FixedGroupTop, SmoothScrolling})


#End Region

        ' Groups appear on the page in this order: Action, Refresh, Export To Excel, View,
        ' Additional.
        page.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {GroupAction, GroupRefresh, GroupExport, grpView, GroupReset})
        ' Adding the category last puts the fully built page on the ribbon in one step. Selecting
        ' it then brings this screen's tab to the front straight away.
        Startup.RibbonControl1.PageCategories.Add(category)
        Startup.RibbonControl1.SelectedPage = page

    End Sub


    ''' <summary>
    ''' Mode chooses the output: direct print, preview dialog, an in-memory PDF stream, or a file
    ''' export to CSV, image, PDF or web page. The function returns no value on any path.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        Dim Rpt As XtraReport
        Try
            ' The guard reads Item_Code from the focused row of the grid's main view. A missing
            ' value converts to 0 and shows the message instead. A value that CInt cannot convert
            ' throws, and the exception is logged by the catch at the end.
            If CInt(CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Item_Code")) > 0 Then

            Else
                Msg("Please select one row after do action")
                Exit Function
            End If
            WaitStart()
            Select Case Mode
                Case JalteNix.Reporting.QUICKPRINT
                    ' For both print and preview, WaitStop runs before the printing call, so the
                    ' wait indicator is closed before a print job or modal preview starts.
                    Dim quickprint As New ReportPrintTool(Rpt)
                    WaitStop()
                    quickprint.Print()
                    Exit Function
                Case JalteNix.Reporting.PRINTSHOW
                    Dim PrintShow As New ReportPrintTool(Rpt)
                    WaitStop()
                    PrintShow.ShowPreviewDialog()
                    Exit Function
                Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                    Dim stream As New MemoryStream()
                    Rpt.ExportToPdf(stream)
                    stream.Seek(0, SeekOrigin.Begin)
                Case JalteNix.Reporting.CSV
                    ' SaveFile gets the mode name and a suggested file name made of the short date
                    ' text followed by that name. For a CSV export that is the date followed by
                    ' "CSV". The image, PDF and web page branches below follow the same pattern
                    ' with their own mode name.
                    Dim filepath As Object = SaveFile(JalteNix.Reporting.CSV.ToString(), Date.Now.ToShortDateString() & JalteNix.Reporting.CSV.ToString())
                    Rpt.ExportToCsv(filepath)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    ' After the confirmation alert, the user is asked whether to open the saved
                    ' file's location. Answering No leaves the function at once.
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                        Process.Start(Path.GetDirectoryName(filepath), Path.GetFileName(filepath))
                    Else
                        Exit Function
                    End If
                Case JalteNix.Reporting.IMAGE
                    Dim filepath As Object = SaveFile(JalteNix.Reporting.IMAGE.ToString(), Date.Now.ToShortDateString() & JalteNix.Reporting.IMAGE.ToString())
                    Rpt.ExportToImage(filepath)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                        Process.Start(Path.GetDirectoryName(filepath), Path.GetFileName(filepath))
                    Else
                        Exit Function
                    End If
                Case JalteNix.Reporting.PDF
                    Dim filepath As Object = SaveFile(JalteNix.Reporting.PDF.ToString(), Date.Now.ToShortDateString() & JalteNix.Reporting.PDF.ToString())
                    Rpt.ExportToPdf(filepath)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                        Process.Start(Path.GetDirectoryName(filepath), Path.GetFileName(filepath))
                    Else
                        Exit Function
                    End If
                Case JalteNix.Reporting.WEBPAGE
                    Dim filepath As Object = SaveFile(JalteNix.Reporting.WEBPAGE.ToString(), Date.Now.ToShortDateString() & JalteNix.Reporting.WEBPAGE.ToString())
                    Rpt.ExportToHtml(filepath)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                        Process.Start(Path.GetDirectoryName(filepath), Path.GetFileName(filepath))
                    Else
                        Exit Function
                    End If
            End Select
        Catch ex As Exception
            ' Any failure in the guard or an export is appended to Setting\log.txt under the
            ' application folder, with a "Purchase Invoice" heading, the exception text and the
            ' tail of its stack trace.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Purchase Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Does nothing when the grid has no rows. Otherwise it asks for a target .xls file and exports
    ''' GridView1 as displayed, so the current filter, sort and grouping carry into the file.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseItemMatrixRpt"
                ' The default name appends a timestamp in the form day_month_year then 12-hour
                ' hour_minute. For example, 5 March 2024 at 14:30 gives
                ' ExportToPurchaseItemMatrixRpt05_03_202402_30.
                SaveFileDialog1.FileName = "ExportToPurchaseItemMatrixRpt" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' Only a Yes answer goes on to open the exported file. Process.Start with a
                    ' file path opens it in the program the system associates with .xls.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.[Question]) <> System.Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                    System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' The "XpoProvider=MSSqlServer;" prefix in front of the stored connection string tells the
    ''' DevExpress data source which provider to use. The parameters are set by index, so their
    ''' order must match the query's: 0 is the company code and 1 is the item chosen in cmdItem.
    ''' Fill then runs the query and reloads the results.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = cmdItem.EditValue
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Task.Run followed by Invoke sends the whole block back to the UI thread, because it
            ' touches ribbon controls, the dataset and the grid. The pool thread waits until that
            ' block finishes.
            Task.Run(Sub() Invoke(Sub()
                                      Try
                                          ' The item table is filled first. The ribbon is built
                                          ' next, and refresh runs last, reading cmdItem's current
                                          ' selection.
                                          ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                                          CreateOwnPage({"PurchaseItemMatrixReport", "ctrPurchaseMatrixReport"}, Color.FromArgb(146, 200, 152), {"Purchase Item Matrix Report", "pagesforPurchaseMatrixReport"})
                                          refresh()
                                      Catch ex As Exception
                                          File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT LOAD" & Environment.NewLine & ex.ToString)
                                      Finally
                                          ' StopAnimation sits in Finally, so the loading
                                          ' animation ends whether the load worked or failed.
                                          ' Failures inside the invoked block are logged by the
                                          ' inner catch. The outer catch only sees errors raised
                                          ' while scheduling the work.
                                          StopAnimation()
                                      End Try
                                  End Sub))
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The search button reruns the query with whatever item is now selected in cmdItem.
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub BtnQuickPrintPopup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Popup Quick Print sends GridView1 straight to printing, with no preview step.
        Me.GridView1.Print()
    End Sub

    Private Sub BtnReportExcel(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Despite its name, this handler opens the grid's print preview rather than an Excel
        ' export. It is wired to the main part of the Report split button.
        Me.GridView1.ShowPrintPreview()
    End Sub

    Private Sub BtnQuickPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.GridView1.Print()
    End Sub

    Private Sub BtnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub BtnExportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ExporttoItem()
    End Sub

    Private Sub btnClearSort1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Sorting is cleared first, and then the data is reloaded from the database with the same
        ' company and item.
        Me.GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub btnClearGroup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Grouping is removed first, and then the query runs again so the flat grid shows freshly
        ' fetched rows.
        Me.GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub btnClearFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Clearing the filter string shows every row again, and refresh then reloads those rows
        ' from the database.
        Me.GridView1.ActiveFilterString = ""
        refresh()
    End Sub

End Class
