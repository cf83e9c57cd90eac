''' <summary>
''' Builds a ribbon tab for a sales report listed by item, loads the report's rows for one company
''' and a date range into a grid, and offers printing, Excel export, mailing and grid view switches
''' from that tab. On load, both date pickers are set to today, CreateOwnPage builds the ribbon
''' category and page, and refresh fills the SQL data source from the company code and the two
''' dates. The ribbon handlers work on the same form state: GridView1 for printing and view options,
''' refresh for reloading, and Reporting for building an XtraReport2 from the same company code and
''' dates and sending it to print, preview, mail or a file. ExporttoItem writes the grid itself, not
''' the report, to an Excel file. Errors caught in Load, the search button, Reporting and
''' ExporttoItem are appended to a log file under the application's Setting folder instead of being
''' shown.
''' </summary>
Public Class Sales_ItemWise_Report
    ''' <summary>
    ''' Each array argument needs at least two elements: index 0 is the visible caption and index 1
    ''' is the control name used to find an earlier copy. From Load this is called as
    ''' {"SaleItemWiseReport", "ctrSalesItemReport"} and {"Sale Item Wise Report",
    ''' "pagesforSalesItemReport"}, so the tab shows "Sale Item Wise Report" inside a category
    ''' coloured RGB(146, 200, 152).
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        ''Category Add
        HideAllHeader()
        ' The third constructor argument makes the category visible as soon as it is added to the
        ' ribbon.
        Dim categoryA As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        categoryA.AutoStretchPageHeaders = True
        categoryA.Name = CategoryCaptionAndName(1)
        ''Page Add
        Dim pageA As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        pageA.Name = PageCaptionAndName(1)
        ' A category with the same name left by an earlier call is removed first, so opening the
        ' report again replaces its tab instead of adding a second one.
        For Each pa As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If pa.Name = categoryA.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pa)
                Startup.RibbonControl1.Pages.Remove(pageA)
                ' Leaving the loop straight after the removal means the enumeration does not carry
                ' on over a collection that has just changed.
                Exit For
            End If
        Next
        categoryA.Pages.Add(pageA)
        Dim SaveHollowSub As DevExpress.XtraBars.BarSubItem

        Dim SaveHollow As DevExpress.XtraBars.BarButtonItem

        Dim PopupsubmenuPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Each item takes a fresh id from the shared ribbon manager so its id does not clash with
        ' items created by other pages.
        PopupsubmenuPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PopupsubmenuPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler PopupsubmenuPrint.ItemClick, Sub() GridView1.Print()

        Dim SaveHollowSubName As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        SaveHollowSubName.Glyph = New Bitmap("Images\SaveHollow.png")
        SaveHollowSub = SaveHollowSubName

        Dim PDF1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        PDF1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        PDF1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SaveHollow = PDF1
        'Printout
        Dim btnPrint As New DevExpress.XtraBars.BarButtonItem()
        btnPrint.Caption = "Report"
        btnPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPrint.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' Check style makes the Report button stay pressed after a click until it is clicked
        ' again.
        btnPrint.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        btnPrint.ActAsDropDown = False

        Dim PrintReport1 As DevExpress.XtraBars.BarButtonItem = btnPrint
        ' The Report button previews the grid as it is now shown, with its current sorting,
        ' grouping and filter, not the XtraReport2 built by Reporting.
        AddHandler PrintReport1.ItemClick, Sub() GridView1.ShowPrintPreview()

        ''PopupSubMenu
        Dim PopupMenuA As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim PopupQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        PopupQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PopupQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim PopuSbmenuPrint As DevExpress.XtraBars.BarButtonItem = PopupQuickPrint
        AddHandler PopuSbmenuPrint.ItemClick, Sub() GridView1.Print()

        Dim PopupsubmenuSaveHollow As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        PopupsubmenuSaveHollow.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim PopupPDF As New DevExpress.XtraBars.BarButtonItem()
        PopupPDF.Caption = "PDF"
        PopupPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PopupPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim PopupSaveHollow As DevExpress.XtraBars.BarButtonItem = PopupPDF
        PopupsubmenuSaveHollow.AddItems({PopupSaveHollow})
        PopupMenuA.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {PopuSbmenuPrint})
        SaveHollowSub.AddItems({SaveHollow})
        Dim RibbonPageGroup1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        RibbonPageGroup1.ShowCaptionButton = False
        RibbonPageGroup1.AllowTextClipping = False
        ' The Action group holds only the Report button.
        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {PrintReport1})
        Dim RefreshD As New DevExpress.XtraBars.BarButtonItem
        RefreshD.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshD.Caption = "Refresh"
        RefreshD.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RefreshDBApp As DevExpress.XtraBars.BarButtonItem = RefreshD
        Dim RibbonPageGroupD As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroupD.ShowCaptionButton = False
        RibbonPageGroupD.AllowTextClipping = False
        RibbonPageGroupD.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {RefreshDBApp})
        ' Refresh re-runs the query with whatever company code and dates are current when it is
        ' clicked, not the values from when the tab was built.
        AddHandler RefreshDBApp.ItemClick, Sub() refresh()
        ' Export To Excel
        Dim RibbonPageGroupE As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        RibbonPageGroupE.ShowCaptionButton = False
        RibbonPageGroupE.AllowTextClipping = False

        Dim ExportExcel As New DevExpress.XtraBars.BarButtonItem()
        ExportExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExportExcel.Caption = "Export To Excel"
        ExportExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        ' Excel export goes through ExporttoItem, which exports the grid rows and does nothing
        ' when the grid is empty.
        AddHandler ExportExcel.ItemClick, Sub() ExporttoItem()
        RibbonPageGroupE.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {ExportExcel})

        Dim btnclearsort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        btnclearsort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        btnclearsort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnclear_sort As DevExpress.XtraBars.BarButtonItem = btnclearsort
        ' Each of the three clear buttons changes the grid view first and then reloads the data
        ' through refresh.
        AddHandler btnclear_sort.ItemClick, Sub()
                                                GridView1.ClearSorting()
                                                refresh()
                                            End Sub

        Dim btnremovegrouping As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        btnremovegrouping.Glyph = ImageCollection1.Images("GroupItems.png")
        btnremovegrouping.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnclear_grouping As DevExpress.XtraBars.BarButtonItem = btnremovegrouping
        AddHandler btnclear_grouping.ItemClick, Sub()
                                                    GridView1.ClearGrouping()
                                                    refresh()
                                                End Sub

        Dim btnclearfilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        btnclearfilter.Glyph = ImageCollection1.Images("FilterClear.png")
        btnclearfilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnclearFilterString As DevExpress.XtraBars.BarButtonItem = btnclearfilter
        AddHandler btnclearFilterString.ItemClick, Sub()
                                                       ' An empty filter string removes every filter
                                                       ' condition from the grid.
                                                       GridView1.ActiveFilterString = ""
                                                       refresh()
                                                   End Sub

        Dim RibbonPageGroupBlank As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroupBlank.ShowCaptionButton = False
        RibbonPageGroupBlank.AllowTextClipping = False
        RibbonPageGroupBlank.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {btnclear_grouping, btnclear_sort, btnclearFilterString})

        'View
        Dim BEI2 As DevExpress.XtraBars.BarEditItem
        Dim BEI1 As DevExpress.XtraBars.BarEditItem

        Dim BEI3 As DevExpress.XtraBars.BarEditItem
        Dim FixedGroupTopD As New DevExpress.XtraBars.BarEditItem
        ' The check box is bound through the repository editor set below, so this EditValue is
        ' only its starting state.
        FixedGroupTopD.EditValue = False
        FixedGroupTopD.EditWidth = 110
        FixedGroupTopD.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim FixedGroupTopNCD As DevExpress.XtraBars.BarEditItem = FixedGroupTopD
        Dim btnFixedGroupTop As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        btnFixedGroupTop.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        btnFixedGroupTop.Caption = "Fixed Group Top"
        btnFixedGroupTop.AllowFocused = False
        DirectCast(FixedGroupTopNCD, DevExpress.XtraBars.BarEditItem).Edit = btnFixedGroupTop
        BEI1 = FixedGroupTopD
        BEI1.Edit.Appearance.BackColor = Color.Transparent
        ' Starts unticked, as the grid starts with fixed groups off; the editor's new value True
        ' turns them on.
        AddHandler BEI1.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' The sender is the editor that raised the event, so
                                                   ' its EditValue is the value just chosen, converted
                                                   ' with CBool.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub

        Dim FooterD As New DevExpress.XtraBars.BarEditItem
        ' Starting ticked, so the first click clears the box and hides the footer.
        FooterD.EditValue = True
        FooterD.EditWidth = 110
        FooterD.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim FooterNCD As DevExpress.XtraBars.BarEditItem = FooterD
        Dim btnFooter As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        btnFooter.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        btnFooter.Caption = "Show Footer"
        btnFooter.AllowFocused = False
        DirectCast(FooterNCD, DevExpress.XtraBars.BarEditItem).Edit = btnFooter
        BEI2 = FooterD
        BEI2.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BEI2.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' The box starts ticked while the designer shows
                                                   ' the footer, so a ticked box means footer on and a
                                                   ' cleared box hides it.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                       GridView1.OptionsView.ShowFooter = True
                                                   Else
                                                       GridView1.OptionsView.ShowFooter = False
                                                   End If
                                               End Sub

        Dim SmoothScrollingD As New DevExpress.XtraBars.BarEditItem
        ' Starts ticked, like the footer box.
        SmoothScrollingD.EditValue = True
        SmoothScrollingD.EditWidth = 110
        SmoothScrollingD.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim SmoothScrollingNCD As DevExpress.XtraBars.BarEditItem = SmoothScrollingD
        Dim btnSmoothScrolling As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        btnSmoothScrolling.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        btnSmoothScrolling.Caption = "Smooth Scrolling"
        btnSmoothScrolling.AllowFocused = False
        DirectCast(SmoothScrollingNCD, DevExpress.XtraBars.BarEditItem).Edit = btnSmoothScrolling
        BEI3 = SmoothScrollingD
        BEI3.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BEI3.Edit.EditValueChanged, Sub()
                                                   ' The handler reads the bar item's own EditValue
                                                   ' rather than the sender's: a value of False turns
                                                   ' pixel scrolling on and any other value turns it
                                                   ' off.
                                                   If BEI3.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub

        Dim RibbonPageGroupF As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        RibbonPageGroupF.ShowCaptionButton = False
        RibbonPageGroupF.AllowTextClipping = False
        ' The View group shows its boxes in this order: Show Footer, Fixed Group Top, Smooth
        ' Scrolling.
        RibbonPageGroupF.ItemLinks.AddRange(New DevExpress.XtraBars.BarEditItem() {BEI2, BEI1, BEI3})

        Dim SendMessage As New DevExpress.XtraBars.BarButtonItem
        SendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SendMessage.Caption = "Send" & vbNewLine & "Message"
        SendMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler SendMessage.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.SMS)

        Dim MailGroup As New DevExpress.XtraBars.BarSubItem
        MailGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        MailGroup.Caption = "Mail"
        MailGroup.LargeGlyph = New Bitmap("Images\CheckNames.png")
        Dim MesGL As DevExpress.XtraBars.BarSubItem = MailGroup

        Dim OnlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        ' HTML text lets the caption use its size and color tags, so the first part shows as a
        ' title and the part after the br tag as a grey second line.
        OnlyReceipt.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        OnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler OnlyReceipt.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT)

        Dim ReceiptWithMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        ReceiptWithMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        ReceiptWithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        Dim MergeMSG As DevExpress.XtraBars.BarButtonItem = ReceiptWithMessage
        ' Receipt With Message runs Reporting in the mode that writes the report to PDF in memory
        ' and opens the mail form with it.
        AddHandler MergeMSG.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

        Dim tview As DevExpress.XtraBars.StateAppearances = OnlyReceipt.ItemInMenuAppearance
        ' No wrapping keeps each two-line HTML caption to exactly the lines set by its br tag when
        ' shown in a menu.
        tview.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tview = MergeMSG.ItemInMenuAppearance
        tview.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ' ShowCaptionButton True puts the small button on the group caption whose click opens the
        ' settings menu below.
        Dim rbpgE As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, _
                        .AllowTextClipping = False}
        ' The settings menu and its two items are created on the first click of the group
        ' caption button and reused afterwards.
        Dim SettingMenu As DevExpress.XtraBars.PopupMenu = Nothing
        AddHandler rbpgE.CaptionButtonClick, Sub()
                                                 Dim ShowSettingMenu As New MethOd_Invoke(Sub()
                                                                                              ' Only the first click builds the menu; later clicks
                                                                                              ' skip this block and show the same menu again.
                                                                                              If SettingMenu Is Nothing Then
                                                                                                  SettingMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                                                                  Dim MailSetting As New DevExpress.XtraBars.BarButtonItem()
                                                                                                  MailSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                                                                  MailSetting.Caption = "Mail Setting"
                                                                                                  Dim btnMailSetting As DevExpress.XtraBars.BarButtonItem = MailSetting
                                                                                                  Dim SMSSetting As New DevExpress.XtraBars.BarButtonItem()
                                                                                                  SMSSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                                                                  SMSSetting.Caption = "SMS Setting"
                                                                                                  Dim btnSMSSetting As DevExpress.XtraBars.BarButtonItem = SMSSetting
                                                                                                  AddHandler btnSMSSetting.ItemClick, Sub()
                                                                                                                                          ' The delegate is run with its own Invoke, so it
                                                                                                                                          ' executes at once on the current thread.
                                                                                                                                          Dim OpenSMSManager As New MethOd_Invoke(Sub() RibbonClass.SMSMMANAGER())
                                                                                                                                          OpenSMSManager.Invoke()
                                                                                                                                      End Sub
                                                                                                  AddHandler btnMailSetting.ItemClick, Sub()
                                                                                                                                           Dim OpenMailManager As New MethOd_Invoke(Sub() Child(Email_Manager, False))
                                                                                                                                           OpenMailManager.Invoke()
                                                                                                                                       End Sub
                                                                                                  SettingMenu.AddItem(btnMailSetting)
                                                                                                  SettingMenu.AddItem(btnSMSSetting)
                                                                                              End If
                                                                                              ' The popup opens at the pointer's screen position
                                                                                              ' on every click.
                                                                                              SettingMenu.ShowPopup(Control.MousePosition)
                                                                                          End Sub)
                                                 ShowSettingMenu.Invoke()
                                             End Sub

        MesGL.AddItems({MergeMSG})
        ' The Notify group shows only the Mail drop-down, whose one entry is Receipt With Message.
        rbpgE.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {MesGL})


        ' Groups appear on the page left to right in this order: Action, Refresh, Export To Excel,
        ' View, Additional, Notify.
        pageA.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1, RibbonPageGroupD, RibbonPageGroupE, RibbonPageGroupF, RibbonPageGroupBlank, rbpgE})
        'Add & Visible Parts
        Startup.RibbonControl1.PageCategories.Add(categoryA)
        Startup.RibbonControl1.SelectedPage = pageA


    End Sub
    ''' <summary>
    ''' Work is done only when the focused row has an Item_Code above 0; otherwise the user gets a
    ''' message asking them to select a row.
    ''' </summary>
    Function Reporting(ByVal Mode As Reporting)
        ' Records whether the wait indicator is open, so Finally closes it only once and only if
        ' it was opened.
        Dim waitShown As Boolean = False
        Try
            ' With no focused row the cell value comes back as Nothing, which CInt turns into 0
            ' and sends to the message branch; a DBNull value makes CInt throw, which the Catch
            ' logs.
            If CInt(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Item_Code")) > 0 Then
                WaitStart()
                waitShown = True

                Dim subStr As DevExpress.XtraReports.UI.XtraReport
                Dim Streams As IO.MemoryStream
                If Mode <> Global.JalteNix.Reporting.SMS Then
                    ' Every mode except SMS builds the report from the company code and the two
                    ' date pickers, the same values refresh uses for the grid.
                    subStr = New XtraReport2(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                Select Case Mode
                    Case Global.JalteNix.Reporting.QUICKPRINT

                        Dim reportPrintTool1 As New DevExpress.XtraReports.UI.ReportPrintTool(subStr)
                        ' The wait indicator closes before printing or the modal preview starts,
                        ' and the flag is cleared so Finally does not close it again.
                        WaitStop()
                        waitShown = False
                        reportPrintTool1.Print()
                    Case Global.JalteNix.Reporting.PRINTSHOW

                        Dim reportPrintTool1 As New DevExpress.XtraReports.UI.ReportPrintTool(subStr)
                        WaitStop()
                        waitShown = False
                        reportPrintTool1.ShowPreviewDialog()
                    Case Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory instead of a file so it can go straight to
                        ' the mail form.
                        Streams = New IO.MemoryStream
                        subStr.ExportToPdf(Streams)
                        ' Writing leaves the position at the end of the stream; moving back to 0
                        ' lets the form read the whole PDF from the start.
                        Streams.Seek(0, IO.SeekOrigin.Begin)
                        ' The stream is passed on to the form and is not closed here.
                        Child(New frmSalesItemwiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, _
                                                         NotifyMode.Email, Streams), False)
                    Case Global.JalteNix.Reporting.CSV
                        ' SaveFile takes the mode name and a default file name made of today's
                        ' short date followed by the mode name, and its result is the path used
                        ' for the export.
                        Dim files = SaveFile(Global.JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.CSV.ToString)
                        subStr.ExportToCsv(files)
                        ' The same alert, question and folder-opening steps follow each file
                        ' export, with the mode name filled into the texts.
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            ' The folder path is what gets started, with the file name passed as
                            ' its argument.
                            Process.Start(IO.Path.GetDirectoryName(files), IO.Path.GetFileName(files))
                        End If
                    Case Global.JalteNix.Reporting.IMAGE
                        Dim files = SaveFile(Global.JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.IMAGE.ToString)
                        subStr.ExportToImage(files)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(IO.Path.GetDirectoryName(files), IO.Path.GetFileName(files))
                        End If
                    Case Global.JalteNix.Reporting.PDF
                        Dim files = SaveFile(Global.JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.PDF.ToString)
                        subStr.ExportToPdf(files)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(IO.Path.GetDirectoryName(files), IO.Path.GetFileName(files))
                        End If
                    Case Global.JalteNix.Reporting.WEBPAGE
                        Dim files = SaveFile(Global.JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.WEBPAGE.ToString)
                        subStr.ExportToHtml(files)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(IO.Path.GetDirectoryName(files), IO.Path.GetFileName(files))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The log entry is a newline, a section title, the full exception text, and then the
            ' stack trace again starting at its last letter c.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        Finally
            If waitShown Then
                WaitStop()
            End If
        End Try

    End Function
    Private Sub ExporttoItem()
        Try
            ' An empty grid makes the method return at once with no dialog.
            Dim RowCount As Integer = GridView1.RowCount()
            If RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleItemRpt"
                ' The default file name adds the day, month and year joined by underscores and
                ' then the 12-hour hour and minutes, with no separator between the year and the
                ' hour.
                SaveFileDialog1.FileName = "ExportToSaleItemRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' The export writes the grid as shown, with its current grouping, sorting
                        ' and filter, in the older xls format chosen by the dialog filter.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Starting the file path opens the saved workbook with whatever program
                        ' the system has for that file type.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Export To " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid's data source from the database using the current company code and both
    ''' date pickers; it is called from Load, the search button, the Refresh button and each of the
    ''' three clear buttons.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which database provider to use
        ' in front of the saved connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so the query must keep them in this order: company code,
        ' start date, end date.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query and loads the rows into the data source that the grid shows.
        SqlDataSource1.Fill()

    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The work is marshalled straight back to the UI thread by Invoke, so the task only
            ' delays it until after Load has returned. This Try catches errors from starting the
            ' task only. An error inside the delegate is logged by the delegate's own handler.
            Threading.Tasks.Task.Run(Sub()
                                         Invoke(New MethOd_Invoke(Sub()
                                                                      Try
                                                                          ' Both dates are set to today before the first
                                                                          ' refresh, so the grid first shows only today's
                                                                          ' sales.
                                                                          DateEdit2.DateTime = Now.Date
                                                                          DateEdit1.DateTime = Now.Date
                                                                          CreateOwnPage({"SaleItemWiseReport", "ctrSalesItemReport"}, Color.FromArgb(146, 200, 152), {"Sale Item Wise Report", "pagesforSalesItemReport"})
                                                                          refresh()
                                                                      Catch ex As Exception
                                                                          IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                      Finally
                                                                          ' The loading animation is stopped whether or not
                                                                          ' building the page or the first query failed.
                                                                          StopAnimation()
                                                                      End Try
                                                                  End Sub))

                                     End Sub)

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button reloads the grid for the dates now entered, and any error is logged rather
    ''' than shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
