' Builds a date-range report screen for sales returns: it adds its own page to the shared ribbon
' held by Startup, fills a grid from SqlDataSource1 using the company code and the two DateEdit
' dates, and produces reports and exports on request. On load, both dates are set to today,
' CreateOwnPage builds the ribbon page, and refresh runs the query. The ribbon buttons call back
' into this class: refresh reruns the query, ExporttoItem writes the grid to an .xls file, and
' Reporting builds Rpt_SaleReturn_DateWise for the same company and dates and prints, mails or
' exports it. Both dates are read each time a query or report runs, so whatever the pickers show
' at that moment is what gets used.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Public Class Sales_Return_DateWise_Reprot

    ''' <summary>
    ''' Both array parameters are read as index 0 for the caption and index 1 for the Name. The
    ''' category's Name is the key used to find and replace an earlier copy. Every item's Id comes
    ''' from the shared ribbon's Manager.GetNewItemId, so the new items get ids that differ from
    ''' those of items already on that manager.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)

        HideAllHeader()

        Dim _PageCategory As RibbonPageCategory

        ' From the load handler, for example, the caption becomes "SaleReturnDateWiseReport" and
        ' the Name becomes "ctrSalesReturnDateReport". The True argument is passed to the category
        ' constructor along with the color.
        _PageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}

        Dim _Page As RibbonPage = New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        Dim _ExistingCategory As RibbonPageCategory = Nothing
        ' The loop scans every existing category and keeps the last one whose Name matches.
        ' Opening this screen again therefore replaces its old tab instead of adding a second one
        ' with the same Name.
        For Each _pc As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If _pc.Name = _PageCategory.Name Then

                _ExistingCategory = _pc

            End If
        Next
        ' Only the one matched category is removed, and only when a match was found. The new
        ' category is added at the end of this method, after all of its groups are built.
        If _ExistingCategory IsNot Nothing Then Startup.RibbonControl1.PageCategories.Remove(_ExistingCategory)


        ' The page goes into the category before the category is attached to the ribbon. It
        ' becomes visible only when the category is added at the end.
        _PageCategory.Pages.Add(_Page)


        Dim _Search_BarItem As DevExpress.XtraBars.BarItem
        Dim BarSubItem1 As DevExpress.XtraBars.BarSubItem
        Dim PrintList As DevExpress.XtraBars.BarButtonItem
        Dim PopupMenuPrintList As DevExpress.XtraBars.PopupMenu

        Dim ExporttoPDF As DevExpress.XtraBars.BarButtonItem

        Dim RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim btnRefresh As BarButtonItem
        Dim RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim ExporttoXLs As DevExpress.XtraBars.BarButtonItem
        Dim RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim btnClearSort As DevExpress.XtraBars.BarButtonItem
        Dim ClearGroup, ClearFilter As DevExpress.XtraBars.BarButtonItem
        Dim RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

        Dim RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

        ' Creating an item through the ribbon's Manager registers it there. The Id is then set
        ' right away from the same manager's counter.
        _Search_BarItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        _Search_BarItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        ' The image path is relative, so it is resolved against the process's current directory at
        ' run time, not against the assembly's folder.
        _Search_BarItem.Glyph = (New Bitmap("Images\PrintListRange (2).png"))
        AddHandler _Search_BarItem.ItemClick, Sub() GridView1.Print()
        BarSubItem1 = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarSubItem1.Glyph = (New Bitmap("Images\SaveHollow.png"))

        ExporttoPDF = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")

        ExporttoPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExporttoPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' PrintList is a split button. Clicking its main part opens the grid's print preview, and
        ' its arrow opens PopupMenuPrintList, which holds the Quick Print item.
        PrintList = New DevExpress.XtraBars.BarButtonItem

        PrintList.Caption = "Report"
        PrintList.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        PrintList.LargeGlyph = (New Bitmap("Images\CreateReportInDesignView.png"))
        PrintList.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        ' With ActAsDropDown False, a click on the button part raises ItemClick; only the arrow
        ' opens the DropDownControl.
        PrintList.ActAsDropDown = False
        AddHandler PrintList.ItemClick, Sub() GridView1.ShowPrintPreview()
        PopupMenuPrintList = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim _Search_BarItem1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        _Search_BarItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        _Search_BarItem1.Glyph = (New Bitmap("Images\PrintListRange (2).png"))
        AddHandler _Search_BarItem1.ItemClick, Sub() GridView1.Print()
        Dim BarSubItem3 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarSubItem3.Glyph = (New Bitmap("Images\SaveHollow.png"))


        Dim ExporttoPDF1 As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}

        ExporttoPDF1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExporttoPDF1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarSubItem3.AddItems(New DevExpress.XtraBars.BarButtonItem() {ExporttoPDF1})

        ' The popup menu is attached as the drop-down of PrintList. Quick Print inside it sends
        ' the grid straight to the printer without a preview.
        PopupMenuPrintList.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {_Search_BarItem1})
        PrintList.DropDownControl = PopupMenuPrintList


        BarSubItem1.AddItems(New DevExpress.XtraBars.BarButtonItem() {ExporttoPDF})
        ' The Action group holds just PrintList. Quick Print is reached through that button's
        ' drop-down.
        RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {PrintList})
        btnRefresh = New DevExpress.XtraBars.BarButtonItem
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = (New Bitmap("Images\RefreshMeetingDetails.png"))


        RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRefresh})
        ' Refresh reruns the query with the current dates and company code. Grid sorting, grouping
        ' and filter are left as they are.
        AddHandler btnRefresh.ItemClick, Sub() refresh()
        RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ExporttoXLs = New DevExpress.XtraBars.BarButtonItem
        ExporttoXLs.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExporttoXLs.Caption = "Export To Excel"
        ExporttoXLs.LargeGlyph = (New Bitmap("Images\ExportExcel.png"))
        AddHandler ExporttoXLs.ItemClick, Sub() ExporttoItem()
        RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ExporttoXLs})
        ' These glyphs are looked up by key in ImageCollection1 rather than loaded from files like
        ' the other buttons.
        Dim btnClearSort1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnClearSort1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnClearSort = btnClearSort1
        ' Each Clear button first resets one grid setting and then calls refresh, so the data is
        ' reloaded after the change.
        AddHandler btnClearSort.ItemClick, Sub()
                                               GridView1.ClearSorting()
                                               refresh()
                                           End Sub
        Dim ClearGroup1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        ClearGroup1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ClearGroup = ClearGroup1
        AddHandler ClearGroup.ItemClick, Sub()
                                             GridView1.ClearGrouping()
                                             refresh()
                                         End Sub

        Dim ClearFilter1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        ClearFilter1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ClearFilter = ClearFilter1
        AddHandler ClearFilter.ItemClick, Sub()
                                              ' Setting the filter string to empty removes the
                                              ' active filter from the grid.
                                              GridView1.ActiveFilterString = ""
                                              refresh()
                                          End Sub
        RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGroup, btnClearSort, ClearFilter})

        ' A BarEditItem with a check-edit repository item shows a checkbox on the ribbon.
        ' EditValue sets its starting state, and EditWidth reserves 110 pixels for it.
        Dim CheckBarItem_ColorPallet As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        CheckBarItem_ColorPallet.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CheckBarItem_ColorPallet.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        CheckBarItem_ColorPallet.Edit.Appearance.BackColor = Color.Transparent
        ' Starts unticked, as the grid starts with fixed groups off. The editor's new value True
        ' turns them on.
        AddHandler CheckBarItem_ColorPallet.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                       ' The new state is read from the sender, the editor
                                                                       ' that was just toggled, and cast to BaseEdit before
                                                                       ' it is converted with CBool.
                                                                       If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                       Else
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                       End If
                                                                   End Sub
        ' This item starts checked, as the designer already shows the footer. A True value
        ' read from the editor in the handler keeps ShowFooter on.
        Dim CheckBarItem_Footerlinearbackground As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}

        CheckBarItem_Footerlinearbackground.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        CheckBarItem_Footerlinearbackground.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        CheckBarItem_Footerlinearbackground.Edit.Appearance.BackColor = Color.Transparent
        ' The footer toggle maps directly: a True value shows the footer and a False value hides
        ' it.
        AddHandler CheckBarItem_Footerlinearbackground.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                      GridView1.OptionsView.ShowFooter = True
                                                                                  Else
                                                                                      GridView1.OptionsView.ShowFooter = False
                                                                                  End If
                                                                              End Sub
        Dim CheckBarItem_SmoothScrolling As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        CheckBarItem_SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CheckBarItem_SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        CheckBarItem_SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        ' Same mapping as the fixed group toggle: False turns pixel scrolling on.
        AddHandler CheckBarItem_SmoothScrolling.Edit.EditValueChanged, Sub()
                                                                           ' Unlike the other two toggles, this handler reads
                                                                           ' EditValue from the BarEditItem itself rather than
                                                                           ' from the sender editor. It compares that value
                                                                           ' with False to decide whether to turn on pixel
                                                                           ' scrolling.
                                                                           If CheckBarItem_SmoothScrolling.EditValue = False Then
                                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                           Else
                                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                           End If
                                                                       End Sub

        RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' The View group shows the three toggles in the order footer, fixed groups, smooth
        ' scrolling.
        RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {CheckBarItem_Footerlinearbackground, CheckBarItem_ColorPallet, CheckBarItem_SmoothScrolling})


        Dim _SMS As New DevExpress.XtraBars.BarButtonItem
        _SMS.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _SMS.Caption = "Send" & vbNewLine & "Message"
        _SMS.LargeGlyph = (New Bitmap("Images\custom mail 2.png"))
        ' The SMS mode does not build a report in Reporting, and no Select case matches it, so
        ' this click only shows and then hides the wait indicator.
        AddHandler _SMS.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.SMS)
        Dim XtraSMS_Mail As New DevExpress.XtraBars.BarSubItem

        XtraSMS_Mail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        XtraSMS_Mail.Caption = "Mail"
        XtraSMS_Mail.LargeGlyph = (New Bitmap("Images\CheckNames.png"))
        ' AllowHtmlText lets the caption's size, line break and color tags be drawn as two lines:
        ' a larger title over a gray description.
        Dim XtraSms_Normalmsg_Value_Cart As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        XtraSms_Normalmsg_Value_Cart.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        XtraSms_Normalmsg_Value_Cart.Glyph = (New Bitmap("Images\MailMergeStartEnvelopes.png"))
        AddHandler XtraSms_Normalmsg_Value_Cart.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT)

        Dim XtraMail_AttachReceipt_With_Msg As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        XtraMail_AttachReceipt_With_Msg.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        XtraMail_AttachReceipt_With_Msg.Glyph = (New Bitmap("Images\MailMergeStartLabels.png"))
        AddHandler XtraMail_AttachReceipt_With_Msg.ItemClick, Sub() Me.Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)


        ' NoWrap keeps each two-line HTML caption on its own lines when it appears inside a menu.
        XtraSms_Normalmsg_Value_Cart.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        XtraMail_AttachReceipt_With_Msg.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        ' The caption button opens a menu with the mail and SMS settings. The menu and its items
        ' are created on the first click and reused afterwards.
        Dim _RPG_Notify As RibbonPageGroup = New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' This local variable is captured by the lambda below, so the menu built on the first
        ' click stays alive between clicks for as long as the handler is attached.
        Dim _SMS_Mail_Menu As DevExpress.XtraBars.PopupMenu = Nothing
        AddHandler _RPG_Notify.CaptionButtonClick, Sub()
                                                       ' On later clicks, the existing menu is shown again
                                                       ' at the current mouse position and nothing is
                                                       ' rebuilt.
                                                       If _SMS_Mail_Menu IsNot Nothing Then
                                                           _SMS_Mail_Menu.ShowPopup(MousePosition)
                                                           Return
                                                       End If
                                                       _SMS_Mail_Menu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

                                                       Dim _Mail_MailSetting As New DevExpress.XtraBars.BarButtonItem
                                                       With _Mail_MailSetting
                                                           .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                           .Caption = "Mail Setting"
                                                       End With

                                                       Dim _SMS_SMSSetting As New DevExpress.XtraBars.BarButtonItem
                                                       With _SMS_SMSSetting
                                                           .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                           .Caption = "SMS Setting"
                                                       End With
                                                       AddHandler _SMS_SMSSetting.ItemClick, Sub()
                                                                                                 RibbonClass.SMSMMANAGER()
                                                                                             End Sub

                                                       AddHandler _Mail_MailSetting.ItemClick, Sub()

                                                                                                   ' Mail Setting opens Email_Manager through
                                                                                                   ' GlobalModule.Child. SMS Setting calls
                                                                                                   ' RibbonClass.SMSMMANAGER.
                                                                                                   GlobalModule.Child(Email_Manager, False)

                                                                                               End Sub

                                                       _SMS_Mail_Menu.AddItem(_Mail_MailSetting)
                                                       _SMS_Mail_Menu.AddItem(_SMS_SMSSetting)
                                                       _SMS_Mail_Menu.ShowPopup(MousePosition)
                                                   End Sub

        ' Only the Receipt With Message item is added to the Mail sub-menu. It leads to the
        ' MAIL_RECEIPT_ALSO_MESSAGE branch of Reporting.
        XtraSMS_Mail.AddItems(New DevExpress.XtraBars.BarButtonItem() {XtraMail_AttachReceipt_With_Msg})
        _RPG_Notify.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {XtraSMS_Mail})
        ' Groups appear left to right as Action, Refresh, Export To Excel, View, Additional,
        ' Notify.
        _Page.Groups.AddRange(New RibbonPageGroup() {RibbonPageGroup1, RibbonPageGroup2, RibbonPageGroup3, RibbonPageGroup8, RibbonPageGroup4, _RPG_Notify})
        Startup.RibbonControl1.PageCategories.Add(_PageCategory)
        ' Selecting the page right after adding the category brings the new tab into view.
        Startup.RibbonControl1.SelectedPage = _Page

    End Sub
    ''' <summary>
    ''' Exports the grid's current view to an Excel file. The file name and an offer to open it come
    ''' from dialogs. When the grid has no rows, nothing happens and no message is shown.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If Me.GridView1.RowCount > 0 Then

                Me.SaveFileDialog1.Filter = "Excel File|*.xls"
                Me.SaveFileDialog1.Title = "ExportToSaleDateRpt"
                ' The default name is the prefix followed by day_month_year and then a 12-hour
                ' hour_minute, with no separator between the year and the hour.
                Me.SaveFileDialog1.FileName = "ExportToSaleDateRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The export runs only for a non-empty file name. The offer to open the file
                    ' follows whenever the dialog returned OK.
                    If Me.SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(Me.SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Passing a file path to Process.Start opens it with the program Windows
                        ' associates with .xls files.
                        Process.Start(Me.SaveFileDialog1.FileName.ToString)
                    End If
                End If

            End If
        Catch ex As Exception
            ' Errors are shown to the user and appended to Setting\log.txt under the startup
            ' folder. AppendAllText throws if the Setting folder does not exist.
            GlobalModule.Msg(ex.Message)
            ' The log entry holds a section label, the message, and the stack trace text from its
            ' last letter "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Sales Return Date Wise   Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Builds the sales-return report for the company and the two selected dates, then prints it,
    ''' mails it or exports it depending on Mode. The focused grid row only acts as a gate, because
    ''' its values are not passed to the report.
    ''' </summary>
    Function Reporting(Mode As Global.JalteNix.Reporting) As Object
        ' _Waiting records whether the wait indicator is still up. The Catch then stops it only in
        ' that case and does not call WaitStop twice.
        Dim _Waiting As Boolean = False
        Try


            ' With no focused row, GetFocusedRowCellValue gives Nothing, and CStr turns Nothing
            ' into an empty string, so the user is asked to select a row.
            If CStr(CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Invoice Date")) <> "" Then


                GlobalModule.WaitStart()
                _Waiting = True
                Dim rpt As DevExpress.XtraReports.UI.XtraReport

                ' The report is built for every mode except SMS, which uses no report.
                If Mode <> Global.JalteNix.Reporting.SMS Then

                    rpt = New Rpt_SaleReturn_DateWise(GlobalModule._CompanyCode, Me.DateEdit1.DateTime, Me.DateEdit2.DateTime)
                End If
                ' For every mode other than the two print modes, the wait indicator closes as soon
                ' as the report object exists. The print modes keep it up until their
                ' ReportPrintTool has been created.
                If Mode <> Global.JalteNix.Reporting.QUICKPRINT AndAlso Mode <> Global.JalteNix.Reporting.PRINTSHOW Then
                    GlobalModule.WaitStop()
                    _Waiting = False
                End If
                Select Case Mode
                    Case Global.JalteNix.Reporting.QUICKPRINT
                        ' The wait indicator stops before Print and ShowPreviewDialog, so it is
                        ' not left showing while printing or while the preview window is open.
                        Dim _ReportPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)

                        GlobalModule.WaitStop()
                        _Waiting = False
                        _ReportPrintTool.Print()
                    Case Global.JalteNix.Reporting.PRINTSHOW    'Print Show
                        Dim _ReportPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)

                        GlobalModule.WaitStop()
                        _Waiting = False
                        _ReportPrintTool.ShowPreviewDialog()
                    Case Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        'Mail with Receipt
                        Dim m As New IO.MemoryStream
                        ' The PDF is written into memory, and the stream is rewound to position 0
                        ' so the receiving form reads it from the start.
                        rpt.ExportToPdf(m)
                        m.Seek(0, IO.SeekOrigin.Begin)
                        ' The memory stream is handed to the new form together with the same
                        ' company and dates and the Email notify mode. It is not closed here.
                        GlobalModule.Child(New frmSalesReturnDatewiseReport(GlobalModule._CompanyCode, Me.DateEdit1.DateTime, Me.DateEdit2.DateTime, NotifyMode.Email, m), False)
                    Case Global.JalteNix.Reporting.CSV
                        'Export
                        Dim path = GlobalModule.SaveFile(Global.JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.CSV.ToString)
                        rpt.ExportToCsv(path)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        ' Process.Start is given the folder as the program and the file name as
                        ' its argument, so a Yes opens the folder that holds the saved file.
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(path), IO.Path.GetFileName(path)) 'Open location file

                    Case Global.JalteNix.Reporting.IMAGE
                        'Export
                        Dim path = GlobalModule.SaveFile(Global.JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.IMAGE.ToString)
                        rpt.ExportToImage(path)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(path), IO.Path.GetFileName(path)) 'Open location file

                    Case Global.JalteNix.Reporting.PDF
                        'Export
                        Dim path = GlobalModule.SaveFile(Global.JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.PDF.ToString)

                        rpt.ExportToPdf(path)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(path), IO.Path.GetFileName(path)) 'Open location file

                    Case Global.JalteNix.Reporting.WEBPAGE
                        'Export
                        Dim path = GlobalModule.SaveFile(Global.JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.WEBPAGE.ToString)
                        rpt.ExportToHtml(path)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(path), IO.Path.GetFileName(path)) 'Open location file

                End Select
            Else
                GlobalModule.Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Any failure after WaitStart, including one inside an export branch, closes the wait
            ' indicator here before the message is shown.
            If _Waiting Then GlobalModule.WaitStop()
            GlobalModule.Msg(ex.Message)
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Sale Return Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
    ''' <summary>
    ''' Reloads the grid data. The three query parameters are set by position, so their order must
    ''' match the query: 0 is the company code, 1 is the start date and 2 is the end date.
    ''' </summary>
    Sub refresh()
        ' The "XpoProvider=MSSqlServer;" prefix tells the DevExpress data source which provider to
        ' use. The connection string is rebuilt from settings on every refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = Me.DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = Me.DateEdit2.DateTime
        ' Fill runs the query with the values set above. Errors are not caught here; each caller
        ' catches them in its own Try.
        SqlDataSource1.Fill()

    End Sub
    ''' <summary>
    ''' Runs when the form loads. The setup work is queued onto the UI thread through a background
    ''' task, so it runs after this handler has returned.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This Try covers only starting the task. An exception inside the delegate is caught
        ' within the delegate, not in this Catch.
        Try
            Task.Run(Sub()
                         ' Invoke sends the work back to the UI thread, because the ribbon, grid
                         ' and date editors must be changed on the thread that created them.
                         Me.Invoke(Sub()
                                       Try
                                           ' Both dates are set to today, so the first query
                                           ' covers a single day.
                                           Me.DateEdit2.DateTime = Now.Date
                                           Me.DateEdit1.DateTime = Now.Date
                                           ' The ribbon page must be built before refresh runs,
                                           ' because its buttons call refresh and other methods of
                                           ' this class.
                                           CreateOwnPage(New String() {"SaleReturnDateWiseReport", "ctrSalesReturnDateReport"}, Color.FromArgb(146, 200, 152), New String() {"Sale Return Date Wise Report", "pagesforSalesReturnDateReport"})

                                           refresh()
                                           GlobalModule.StopAnimation()
                                       Catch ex As Exception
                                           ' StopAnimation is called in both the success and
                                           ' failure paths, so the loading animation ends even
                                           ' when setup fails.
                                           GlobalModule.StopAnimation()
                                           System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES Return Date WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                       End Try
                                   End Sub)

                     End Sub)

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES Return Date WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Reruns the query with whatever dates the two editors now hold. A failure is written to the
    ''' log only; no message is shown to the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception

            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SALES Return Date WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
