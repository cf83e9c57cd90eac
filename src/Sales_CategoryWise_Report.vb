' Builds a ribbon category and page for a sales-by-category grid, fills that grid from a SQL data
' source filtered by company code and a date range, and turns ribbon clicks into grid printing,
' Excel export, grid view toggles and report output. On load, both date editors are set to today,
' the ribbon page is built, and the first query runs. refresh feeds _CompanyCode, DateEdit1 and
' DateEdit2 into the query, so the dates must hold values before it runs. Reporting builds
' XtraReport3 from the same company code and dates, then previews, prints, streams a PDF to a mail
' form or saves a file, depending on the mode. Each ribbon button that clears sorting, grouping or
' filtering also runs the query again.
Imports System.IO
Imports DevExpress.Images
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Public Class Sales_CategoryWise_Report
    ''' <summary>
    ''' Index 0 of each array is the caption and index 1 is the Name, so each array needs at least
    ''' two elements. The category Name is the key used to find and replace an earlier copy, so
    ''' calling this again leaves only one category with that name. For example, Load passes
    ''' {"SaleCategoryWiseReport", "ctrSalesCatReport"}, and a second call removes the first
    ''' "ctrSalesCatReport" category before adding the new one.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        ' The third argument makes the new category visible as soon as it is added to the ribbon.
        Dim rb As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        rb.AutoStretchPageHeaders = True
        rb.Name = CategoryCaptionAndName(1)

        Dim rp As New RibbonPage(PageCaptionAndName(0))
        rp.Name = PageCaptionAndName(1)
        Dim oldCategory As RibbonPageCategory = Nothing
        ' Matching is done on Name only, so a category with a different caption but the same Name
        ' still counts as the old copy.
        For Each ib As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If ib.Name = rb.Name Then
                oldCategory = ib
                Startup.RibbonControl1.Pages.Remove(rp)
            End If
        Next
        ' The old category is removed after the loop ends because removing it while For Each walks
        ' the same collection would change the collection during enumeration.
        If oldCategory IsNot Nothing Then Startup.RibbonControl1.PageCategories.Remove(oldCategory)
        rb.Pages.Add(rp)

        Dim barButtonItem1 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Each item takes a fresh Id from the shared ribbon manager, so it does not reuse an Id
        ' already held by an item on another page.
        barButtonItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Image paths are relative to the working directory. If a file is missing, the Bitmap
        ' constructor throws and the rest of the page is not built; when this runs from Load, that
        ' exception is logged there.
        barButtonItem1.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler barButtonItem1.ItemClick, AddressOf barButtonItem1_ItemClick

        Dim ExporttoItem As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExporttoItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim PDFItem As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        PDFItem.AllowStubGlyph = DefaultBoolean.True
        PDFItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' This "Report" button is the only item in the Action group, and its click opens a print
        ' preview of the grid.
        Dim BarButtonItem3 As New BarButtonItem
        BarButtonItem3.Caption = "Report"
        BarButtonItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem3.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown False, a click on the main part raises ItemClick
        ' instead of only opening a dropdown.
        BarButtonItem3.ButtonStyle = BarButtonStyle.DropDown
        BarButtonItem3.ActAsDropDown = False
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick

        Dim QuickPrint As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrintItem As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrintItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintItem.ItemClick, AddressOf QuickPrintItem_ItemClick

        Dim ExporttoItemToPDF As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExporttoItemToPDF.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim PDF As New BarButtonItem
        PDF.Caption = "PDF"
        PDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PDF.AllowStubGlyph = DefaultBoolean.True

        ExporttoItemToPDF.AddItems(New BarButtonItem() {PDF})

        QuickPrint.ItemLinks.AddRange(New BarItem() {QuickPrintItem})
        ExporttoItem.AddItems(New BarButtonItem() {PDFItem})

        Dim PrintGrp As New RibbonPageGroup("Action")
        PrintGrp.ShowCaptionButton = False
        PrintGrp.AllowTextClipping = False
        PrintGrp.ItemLinks.AddRange(New BarItem() {BarButtonItem3})

        Dim RefreshItem As New BarButtonItem
        RefreshItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshItem.Caption = "Refresh"
        RefreshItem.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RefreshGrp As New RibbonPageGroup("Refresh")
        RefreshGrp.ShowCaptionButton = False
        RefreshGrp.AllowTextClipping = False
        RefreshGrp.ItemLinks.AddRange(New BarItem() {RefreshItem})
        AddHandler RefreshItem.ItemClick, AddressOf barButtonItem_ItemClick

        Dim ExportToExcel As New RibbonPageGroup("Export To Excel")
        ExportToExcel.ShowCaptionButton = False
        ExportToExcel.AllowTextClipping = False


        Dim barButtonItem11 As New BarButtonItem
        barButtonItem11.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barButtonItem11.Caption = "Export To Excel"
        barButtonItem11.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        ExportToExcel.ItemLinks.AddRange(New BarItem() {barButtonItem11})
        AddHandler barButtonItem11.ItemClick, AddressOf barButtonItem11_ItemClick

        Dim ClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These glyphs come from ImageCollection1 by key, so each key must match an image name in
        ' that collection.
        ClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearSort.ItemClick, AddressOf ClearSort_ItemClick

        Dim ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick

        Dim ClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler ClearFilter.ItemClick, AddressOf ClearFilter_ItemClick

        Dim Additional As New RibbonPageGroup("Additional")
        Additional.ShowCaptionButton = False
        Additional.AllowTextClipping = False
        ' The group shows its buttons in the order given here: group, sort, filter.
        Additional.ItemLinks.AddRange(New BarItem() {ClearGroup, ClearSort, ClearFilter})

        Dim editItem1 As New BarEditItem With {.EditValue = False, .EditWidth = 110}
        editItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Each view toggle is an in-place check box with a caption. AllowFocused False keeps the
        ' focus frame from being drawn on it.
        editItem1.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        Dim fixedGroupTop As BarEditItem = editItem1
        fixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        ' Starts unticked, as the grid starts with fixed groups off. The handler maps the editor's
        ' new value True to fixed groups on.
        AddHandler fixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            ' sender is the in-place editor, so its EditValue
                                                            ' already holds the new tick state when this event
                                                            ' fires.
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                            Else
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                            End If
                                                        End Sub
        ' Each toggle's starting EditValue must match the grid's starting setting, or the first
        ' click would set the grid to the state it already has.
        Dim editItem21 As New BarEditItem With {.EditValue = True, .EditWidth = 110}
        editItem21.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        editItem21.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        Dim showFooter As BarEditItem = editItem21
        showFooter.Edit.Appearance.BackColor = Color.Transparent
        ' Reads the editor's new value. The box starts ticked, as the designer
        ' already sets ShowFooter to True.
        AddHandler showFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub

        Dim editItem3 As New BarEditItem With {.EditValue = True, .EditWidth = 110}
        editItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        editItem3.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        Dim smoothScrolling As BarEditItem = editItem3
        smoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler smoothScrolling.Edit.EditValueChanged, Sub()
                                                              If smoothScrolling.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                              End If
                                                          End Sub

        Dim View As New RibbonPageGroup("View")
        View.ShowCaptionButton = False
        View.AllowTextClipping = False
        ' The View group shows footer, fixed groups and scrolling, in that order.
        View.ItemLinks.AddRange(New BarItem() {showFooter, fixedGroupTop, smoothScrolling})

        Dim barMessage As New BarButtonItem
        barMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barMessage.Caption = "Send" + vbNewLine + "Message"
        barMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler barMessage.ItemClick, AddressOf barMessage_ItemClick

        Dim barMail As New BarSubItem
        barMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barMail.Caption = "Mail"
        barMail.LargeGlyph = New Bitmap("Images\CheckNames.png")
        ' The tags in the caption set the size and color of the two lines. They are rendered only
        ' because AllowHtmlText is True on the next line.
        Dim barMailOnlyReceipt As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        barMailOnlyReceipt.AllowHtmlText = DefaultBoolean.True
        barMailOnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler barMailOnlyReceipt.ItemClick, AddressOf barMailOnlyReceipt_ItemClick
        Dim barMailReceiptWithMessage As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        barMailReceiptWithMessage.AllowHtmlText = DefaultBoolean.True
        barMailReceiptWithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler barMailReceiptWithMessage.ItemClick, AddressOf barMailReceiptWithMessage_ItemClick
        ' NoWrap keeps each caption line whole in the dropdown, so the only line break is the one
        ' from <br>.
        barMailOnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap
        barMailReceiptWithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap
        Dim Notify As New RibbonPageGroup("Notify")
        ' Of the groups on this page, only Notify shows a caption button, and its click is handled
        ' below.
        Notify.ShowCaptionButton = True
        Notify.AllowTextClipping = False
        ' The popup menu and its items are built on the first caption button click and reused
        ' after that, and the menu opens at the mouse position.
        Dim settingsMenu As PopupMenu = Nothing
        ' settingsMenu is captured by this lambda, so it stays alive between clicks on this page.
        ' A page rebuilt by another call to CreateOwnPage gets its own variable and builds its own
        ' menu.
        AddHandler Notify.CaptionButtonClick, Sub()
                                                  If settingsMenu IsNot Nothing Then
                                                      settingsMenu.ShowPopup(Control.MousePosition)
                                                      Return
                                                  End If
                                                  settingsMenu = New PopupMenu(Startup.RibbonControl1.Manager)
                                                  Dim mailSetting As New BarButtonItem
                                                  mailSetting.AllowStubGlyph = DefaultBoolean.True
                                                  mailSetting.Caption = "Mail Setting"
                                                  Dim smsSetting As New BarButtonItem
                                                  smsSetting.AllowStubGlyph = DefaultBoolean.True
                                                  smsSetting.Caption = "SMS Setting"
                                                  ' These item handlers are attached only once, when
                                                  ' the menu is first built, so a later click does not
                                                  ' add a second handler.
                                                  AddHandler smsSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                  AddHandler mailSetting.ItemClick, Sub() Child(Email_Manager, False)
                                                  settingsMenu.AddItem(mailSetting)
                                                  settingsMenu.AddItem(smsSetting)
                                                  settingsMenu.ShowPopup(Control.MousePosition)
                                              End Sub
        barMail.AddItems({barMailReceiptWithMessage})
        Notify.ItemLinks.AddRange(New BarItem() {barMail})
        ' Groups appear left to right in this order.
        rp.Groups.AddRange(New RibbonPageGroup() {PrintGrp, RefreshGrp, ExportToExcel, View, Additional, Notify})
        ' The category is added only after its page is fully built, and the page is then selected
        ' so the user sees it straight away.
        Startup.RibbonControl1.PageCategories.Add(rb)
        Startup.RibbonControl1.SelectedPage = rp
    End Sub
    ''' <summary>
    ''' Exports the rows the grid currently shows to an .xls file. If the grid has no rows, nothing
    ''' happens and no message is shown.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleCatRpt"
                ' The default name is day_month_year followed directly by hour_minute, with no
                ' separator between year and hour. hh is the 12-hour clock, so morning and
                ' afternoon exports at the same clock time get the same default name.
                SaveFileDialog1.FileName = "ExportToSaleCatgoryRpt" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' Any answer other than No opens the saved file with the application Windows
                    ' links to that extension.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.No Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' The error is shown to the user and also appended to log.txt in the Setting folder
            ' under the startup path.
            Msg(ex.Message)
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Needs a focused grid row with a non-empty "Group Name"; otherwise it only shows a message.
    ''' The row only decides whether the action runs, because the report is built from the company
    ''' code and the date range, not from that row's group. waitShown records whether the wait
    ''' indicator is up, so Finally stops it exactly once.
    ''' </summary>
    Public Function Reporting(ByVal Mode As JalteNix.Reporting)
        Dim waitShown As Boolean = False
        Try
            ' CStr of Nothing compares equal to "" in VB, so when no row is focused the else
            ' branch runs.
            If CStr(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")) <> "" Then
                WaitStart()
                waitShown = True
                Dim SaleCatRpt As DevExpress.XtraReports.UI.XtraReport
                If Mode <> JalteNix.Reporting.SMS Then
                    SaleCatRpt = New XtraReport3(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If

                Select Case Mode
                    Case JalteNix.Reporting.PRINTSHOW ' If PRINT SHOW is clicked

                        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(SaleCatRpt)
                        ' The wait indicator is stopped before the modal preview opens, and the
                        ' flag is cleared so Finally does not stop it a second time.
                        WaitStop()
                        waitShown = False
                        tool.ShowPreviewDialog()

                    Case JalteNix.Reporting.QUICKPRINT ' If QUICK PRINT is clicked

                        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(SaleCatRpt)
                        ' Same order as the preview case: the wait indicator is stopped and the
                        ' flag cleared before printing starts.
                        WaitStop()
                        waitShown = False
                        tool.Print()

                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE ' If MAIL RECEIPT WITH MESSAGE is clicked

                        Dim ms As New System.IO.MemoryStream()
                        SaleCatRpt.ExportToPdf(ms)
                        ' The stream is rewound to the start so the mail form reads the whole PDF
                        ' instead of starting at its end. The stream is then handed to that form
                        ' in Email mode.
                        ms.Seek(0, System.IO.SeekOrigin.Begin)
                        Child(New frmSalesCategorywiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, ms), False)

                    Case JalteNix.Reporting.CSV
                        ' SaveFile gets the format name and a default name made of today's short
                        ' date followed by the format name. The other file cases repeat the same
                        ' steps with a different export call.
                        Dim file = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString + JalteNix.Reporting.CSV.ToString)
                        SaleCatRpt.ExportToCsv(file)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            ' After the file is saved and the alert shown, a Yes answer opens the
                            ' folder that holds the file.
                            Process.Start(Path.GetDirectoryName(file), Path.GetFileName(file))
                        End If
                    Case JalteNix.Reporting.IMAGE
                        Dim file = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.IMAGE.ToString)
                        SaleCatRpt.ExportToImage(file)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(file), Path.GetFileName(file))
                        End If
                    Case JalteNix.Reporting.PDF
                        Dim file = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString + JalteNix.Reporting.PDF.ToString)
                        SaleCatRpt.ExportToPdf(file)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(file), Path.GetFileName(file))
                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim file = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.WEBPAGE.ToString)
                        SaleCatRpt.ExportToHtml(file)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(file), Path.GetFileName(file))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            Msg(ex.Message)
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES CATEGORY WISE REPORT" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        Finally
            ' This runs on success and on error, so the wait indicator never stays on screen.
            If waitShown Then WaitStop()
        End Try
    End Function
    ''' <summary>
    ''' Runs the query again with the current company code and date editors, with no check that
    ''' DateEdit1 is on or before DateEdit2.
    ''' </summary>
    Public Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which SQL provider to use with
        ' the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The parameters are matched by position: 0 is the company code, 1 is the start date, 2 is
        ' the end date. Reordering the query's parameters would put values in the wrong place.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()

    End Sub

    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Invoke moves all the work back onto the UI thread. The Try only covers starting the
            ' task: an exception inside the delegate is caught and logged by the delegate itself.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' The dates are set before CreateOwnPage and refresh,
                                        ' because refresh reads them. Setting both to today gives
                                        ' a one-day range on first load.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        Me.CreateOwnPage({"SaleCategoryWiseReport", "ctrSalesCatReport"}, Color.FromArgb(146, 200, 152), {"Sale Category Wise Report", "pagesforSalesCatReport"})
                                        refresh()
                                    Catch ex As Exception
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString)
                                    Finally
                                        ' StopAnimation is in Finally, so it runs whether the page
                                        ' build and first query succeed or fail.
                                        StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Errors from this search are only logged, with no message to the user, unlike Reporting.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES CATEGORY WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Prints the grid as it is shown, with its current grouping, sorting and filter, not
    ''' XtraReport3.
    ''' </summary>
    Private Sub barButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Opens a preview of the grid layout, not the XtraReport3 report.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrintItem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub


    Private Sub barButtonItem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub barButtonItem11_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ExporttoItem()
    End Sub
    Private Sub ClearSort_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' Sorting is cleared first, then the data is fetched again from the database.
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroup_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' An empty filter string removes every filter on the grid before the data is fetched
        ' again.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    Private Sub barMessage_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(JalteNix.Reporting.SMS)
    End Sub
    Private Sub barMailOnlyReceipt_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(JalteNix.Reporting.MAIL_RECEIPT)
    End Sub

    Private Sub barMailReceiptWithMessage_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Sends the report as an in-memory PDF to the mail form, through the
        ' MAIL_RECEIPT_ALSO_MESSAGE branch of Reporting.
        Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
End Class
