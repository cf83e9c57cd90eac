' Shows a sales grid for one selected item of the current company, filled from a SQL data source,
' and gives the form its own contextual category on the shared ribbon in Startup.RibbonControl1.
' On load the form fills the item table, builds the ribbon page and then runs the query. The
' search button, the Refresh button and each Clear button all rerun that same query through
' refresh. The ribbon buttons act directly on GridView1 to print, preview, export to XLS or reset
' its layout. Errors are appended to Setting\log.txt under the startup folder rather than shown.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraPrinting

Public Class SpecificItemSalesMatrixcs
    ''' <summary>
    ''' Each array holds a caption at index 0 and a control name at index 1. The category's name is
    ''' what lets a second call replace the category left by an earlier call instead of stacking a
    ''' duplicate beside it.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        '' REMOVE ALL HEADER FROM RIBBON
        HideAllHeader()
        Dim page As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim subPage = New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        ' The ribbon is shared by the whole application, so a category with this name may already
        ' exist from a previous opening of the form. Exit For stops after the first match, so at
        ' most one category is removed.
        For Each cpage As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If cpage.Name = page.Name Then
                Startup.RibbonControl1.PageCategories.Remove(cpage)
                Exit For
            End If
        Next
        page.Pages.Add(subPage)
        Dim QuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrint.ItemClick, AddressOf QuickPrintMethod

        '''''''''''''''''''''''''PREPARE BARSUB ITEM EXPORTTO'''''''''''''''''''''
        Dim SubExportTo As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        SubExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim exporttoPDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        exporttoPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        exporttoPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' This button has DropDown style with ActAsDropDown off. Clicking its main part raises
        ' ItemClick and opens the grid's print preview through ReportDesign. Its arrow opens
        ' popupreportDesigner, whose Quick Print entry prints straight away.
        Dim reportDesignerButton As New BarButtonItem With {.Caption = "Report"}
        reportDesignerButton.Id = Startup.RibbonControl1.Manager.GetNewItemId
        reportDesignerButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        reportDesignerButton.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        reportDesignerButton.ActAsDropDown = False
        AddHandler reportDesignerButton.ItemClick, AddressOf ReportDesign
        Dim popupreportDesigner As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrint1 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrint1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        QuickPrint1.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrint1.ItemClick, AddressOf QuickPrint1_Preview
        Dim SubExportTo1 As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        SubExportTo1.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim exporttoPDF1 As New BarButtonItem With {.Caption = "PDF"}
        exporttoPDF1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        exporttoPDF1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        SubExportTo1.AddItems({exporttoPDF1})
        popupreportDesigner.ItemLinks.AddRange(New BarItem() {QuickPrint1})
        reportDesignerButton.DropDownControl = popupreportDesigner
        '' ADD TO SUB EXPORTTO
        SubExportTo.AddItems({exporttoPDF})
        ' The Action group holds only the report button. Its printing choices are reached through
        ' that button's drop-down menu.
        Dim actionGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        actionGroup.ItemLinks.AddRange(New BarItem() {reportDesignerButton})
        Dim RefreshButton As New BarButtonItem()
        RefreshButton.Id = Startup.RibbonControl1.Manager.GetNewItemId
        RefreshButton.Caption = "Refresh"
        ' The Bitmap constructor loads from a path relative to the current directory and throws if
        ' the file is missing. That would abort the page build, and the load handler then logs the
        ' exception.
        RefreshButton.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim refreshGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refreshGroup.ItemLinks.AddRange(New BarItem() {RefreshButton})
        AddHandler RefreshButton.ItemClick, AddressOf Refreshtask
        ''''''''''''''''''''''''''''EXCEL EXPORT PANEL ''''''''''''''''
        Dim exportGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim BrnExporttoexcel As New BarButtonItem()
        BrnExporttoexcel.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BrnExporttoexcel.Caption = "Export To Excel"
        BrnExporttoexcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        AddHandler BrnExporttoexcel.ItemClick, AddressOf ExporttoItem
        exportGroup.ItemLinks.AddRange(New BarItem() {BrnExporttoexcel})
        ' These three glyphs come from ImageCollection1 by key, not from the Images folder. Each
        ' Clear button also reruns the query after resetting the grid.
        Dim ClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ClearSort.ItemClick, AddressOf ClearSorting
        Dim ClearGropping As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        ClearGropping.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ClearGropping.ItemClick, AddressOf ClearGrouping
        Dim ClearFiltering As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        ClearFiltering.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ClearFiltering.ItemClick, AddressOf ClearFilter
        Dim additionalGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        additionalGroup.ItemLinks.AddRange(New BarItem() {ClearGropping, ClearSort, ClearFiltering})
      

        ''''''''''''''view panel'''''''''''''

        Dim barOptionsFixedGroupTop As New BarEditItem() With {.EditValue = False, .EditWidth = 110}
        barOptionsFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId

        ' The check box is an in-place repository editor inside the bar item. With AllowFocused
        ' off, clicking it does not leave a focus frame on the ribbon.
        barOptionsFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With { _
                                                                                                   .GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], _
                                                                                                 .Caption = "Fixed Group Top"}
        barOptionsFixedGroupTop.Edit.AllowFocused = False

        barOptionsFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barOptionsFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                     ' Checked turns fixed groups on. Its starting value
                                                                     ' of False matches the grid, where they are off.
                                                                     If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                                     Else
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                                     End If
                                                                 End Sub

        Dim barOptionsShowFooter As New BarEditItem() With {.EditValue = True, .EditWidth = 110}
        barOptionsShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId

        barOptionsShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With { _
                                                                                                   .GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], _
                                                                                                 .Caption = "Show Footer"}
        barOptionsShowFooter.Edit.AllowFocused = False

        barOptionsShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barOptionsShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                   ' Checked shows the footer. The starting value of
                                                                   ' True matches the ShowFooter = True set in the
                                                                   ' designer.
                                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                       GridView1.OptionsView.ShowFooter = True
                                                                   Else
                                                                       GridView1.OptionsView.ShowFooter = False
                                                                   End If
                                                               End Sub
        ' Unlike the other two view toggles, this handler reads the bar item's own EditValue
        ' rather than the sender's, and it maps False to pixel scrolling on and True to off.
        Dim barOptionsSmoothScrolling As New BarEditItem() With {.EditValue = True, .EditWidth = 110}

        barOptionsSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        barOptionsSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With { _
                                                                                                      .GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], _
                                                                                                    .Caption = "Smooth Scrolling"}
        barOptionsSmoothScrolling.Edit.AllowFocused = False

        barOptionsSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler barOptionsSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                       If barOptionsSmoothScrolling.EditValue = False Then
                                                                           GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                                       Else
                                                                           GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                                       End If
                                                                   End Sub

        Dim viewGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        viewGroup.ItemLinks.AddRange(New BarItem() { _
                                                barOptionsShowFooter, _
                                                barOptionsFixedGroupTop, _
                                                barOptionsSmoothScrolling _
            })
        ' The groups appear left to right in this order, so Additional ends up after View even
        ' though it was built earlier.
        subPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {actionGroup, refreshGroup, exportGroup, viewGroup, additionalGroup})
        ' The category is added only after all its groups are filled. Selecting subPage then
        ' switches the ribbon to this form's tab.
        Startup.RibbonControl1.PageCategories.Add(page)
        Startup.RibbonControl1.SelectedPage = subPage

    End Sub
    ''' <summary>
    ''' Work happens only when the focused grid row has an Item_Code above zero. With no focused row
    ''' the value converts to 0 and the user gets a message instead. File modes ask SaveFile for a
    ''' path, passing the mode name and a default name made of the short date followed by the mode
    ''' name. After writing the file they confirm with alert and offer to open its folder.
    ''' </summary>
    Function Reporting(ByVal Mode As Reporting)
        Try
            Dim report As XtraReport
            ' CInt of a DBNull value throws, and the Catch below then logs the exception instead
            ' of showing a message.
            If CInt(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Item_Code")) > 0 Then
                WaitStart()
                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT
                        ' WaitStop runs before Print and ShowPreviewDialog, so the wait indicator
                        ' is gone before any printer or preview dialog appears.
                        Dim tool As ReportPrintTool = New ReportPrintTool(report)
                        WaitStop()
                        tool.Print()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim tool As ReportPrintTool = New ReportPrintTool(report)
                        WaitStop()
                        tool.ShowPreviewDialog()
                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written into memory, and the stream is rewound to position 0
                        ' so that a later reader would start from the first byte.
                        Dim mstream As MemoryStream = New MemoryStream()
                        report.ExportToPdf(mstream)
                        mstream.Seek(0, SeekOrigin.Begin)
                    Case JalteNix.Reporting.CSV
                        Dim SPath = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString + (JalteNix.Reporting.CSV.ToString))
                        report.ExportToCsv(SPath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(SPath), IO.Path.GetFileName(SPath))
                        End If
                    Case JalteNix.Reporting.IMAGE
                        Dim SPath = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString + (JalteNix.Reporting.IMAGE.ToString))
                        report.ExportToImage(SPath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(SPath), IO.Path.GetFileName(SPath))
                        End If
                    Case JalteNix.Reporting.PDF
                        Dim SPath = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString + (JalteNix.Reporting.PDF.ToString))
                        report.ExportToPdf(SPath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(SPath), IO.Path.GetFileName(SPath))
                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim SPath = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString + (JalteNix.Reporting.WEBPAGE.ToString))
                        report.ExportToHtml(SPath)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(SPath), IO.Path.GetFileName(SPath))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Each entry starts on a new line with a fixed label. The exception text is followed
            ' by the part of the stack trace from its last lowercase "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Exports GridView1 as currently displayed, with its sorting, grouping and filtering, to an
    ''' XLS file the user picks. Nothing happens when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleItemMatrixRpt"
                ' The suggested name ends with a day, month, year, hour and minute stamp so that
                ' repeated exports get different default names.
                SaveFileDialog1.FileName = "ExportToSaleItemMatrixRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' This prompt comes after any OK result from the dialog, and Process.Start
                    ' then opens the file with the program Windows associates with .xls.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Reruns the grid's query for the current company and the item chosen in cmdItem. Every
    ''' refresh path ends here.
    ''' </summary>
    Sub refresh()
        ' The data source's custom connection string format needs an XpoProvider key, so the
        ' provider is prefixed to the stored SQL Server connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so they must stay in this order in the query: company
        ' code first, then item.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = cmdItem.EditValue
        ' Fill runs the query and replaces the data the grid shows. The grid's own sort, group and
        ' filter settings are left as they were.
        SqlDataSource1.Fill()

    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Invoke marshals the whole body back to the UI thread, so the database fills and
            ' ribbon building still run there. Task.Run only moves them to after the Load event
            ' returns.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' The item table is filled before the ribbon is built and
                                        ' before refresh reads cmdItem.EditValue.
                                        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                                        CreateOwnPage({"SaleItemMatrixReport", "ctrSalesMatrixReport"}, Color.FromArgb(146, 200, 152), {"Sale Item Matrix Report", "pagesforSalesMatrixReport"})
                                        refresh()
                                    Catch ex As Exception
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Item Matrix Report LOAD" & Environment.NewLine & ex.ToString)
                                    Finally
                                        ' The loading animation stops whether the fills and the
                                        ' page build succeed or fail.
                                        StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            ' This outer handler catches only failures in starting the task. Errors inside the
            ' task are logged by the inner Catch.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Item Matrix Report LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the query with whatever item is now selected in cmdItem.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Item Matrix Report SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Sends the grid straight to the printer with no preview. The ribbon's Quick Print handler is
    ''' wired here.
    ''' </summary>
    Private Sub QuickPrintMethod()
        GridView1.Print()
    End Sub
    ''' <summary>
    ''' Shows the grid's print preview. It is raised by the main part of the Report button.
    ''' </summary>
    Private Sub ReportDesign()
        GridView1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Prints the grid directly, the same as QuickPrintMethod. It is raised by the Quick Print
    ''' entry in the Report button's drop-down.
    ''' </summary>
    Private Sub QuickPrint1_Preview()
        GridView1.Print()
    End Sub
    ''' <summary>
    ''' Lets the Refresh button reach refresh through an ItemClick handler with no parameters.
    ''' </summary>
    Private Sub Refreshtask()
        refresh()
    End Sub
    ''' <summary>
    ''' Removes every sort column and then reloads the data.
    ''' </summary>
    Private Sub ClearSorting()
        GridView1.ClearSorting()
        refresh()
    End Sub
    ''' <summary>
    ''' Ungroups all columns and then reloads the data.
    ''' </summary>
    Private Sub ClearGrouping()
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter()
        ' An empty filter string removes the active filter, so every fetched row shows again after
        ' the reload.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
End Class
