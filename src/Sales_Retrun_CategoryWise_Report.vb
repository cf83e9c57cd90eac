' Shows sales returns summed by category for the `_CompanyCode` value and a date range, in a grid
' filled from a SQL data source, and gives the grid its own coloured ribbon category and page. On
' load, both date editors are set to today. `CreateOwnPage` then builds the ribbon, and `refresh`
' fills the query parameters from the company code and the two dates and refills the data source.
' The ribbon buttons and the search button then call `refresh`, the grid's own print and export
' methods, or `Reporting`. `Reporting` builds a separate report class for the same company and
' dates and prints, mails or saves it. Failures are appended to `Setting\log.txt` under the
' application's startup folder.
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Public Class Sales_Retrun_CategoryWise_Report
    ''' <summary>
    ''' Builds one ribbon category holding one page, adds it to the Startup ribbon and makes that
    ''' page the selected one. Both string arrays are read by index: element 0 is the visible
    ''' caption and element 1 is the `Name`. The category's `Name` is used to find a copy left from
    ''' an earlier call. Calling this again with the same category name replaces that copy, so
    ''' reopening the form does not stack duplicate categories.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As System.Drawing.Color, PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()

        Dim CustomCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}

        'Add new page
        Dim CustomPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        ' The loop walks a list copied by `ToList`, so removing a category from `PageCategories`
        ' inside the loop does not change the sequence being enumerated.
        For Each item As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageCategory).ToList()
            ' Matching is by `Name` only; caption and colour play no part. Any number of old
            ' categories with this name are removed.
            If item.Name = CustomCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(item)
                Startup.RibbonControl1.Pages.Remove(CustomPage)
            End If
        Next

        ' Add the page to the category
        CustomCategory.Pages.Add(CustomPage)


        'Create new item for action group
        Dim QuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        ' Each handler closes over this form's `GridView1`, so every ribbon button acts on the
        ' grid of the form instance that built the page.
        AddHandler QuickPrint.ItemClick, Sub()
                                             GridView1.Print()
                                         End Sub

        'ADD ACTION GROUP DYNAMIC ITEM

        Dim ExportTo As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim PDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        ' This is the only item linked into the Action group. Clicking it opens the grid's own
        ' print preview, not the report class that `Reporting` uses. Its `Check` style makes the
        ' button toggle a pressed state on each click.
        Dim Report_Action As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report", .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png"), .ButtonStyle = BarButtonStyle.Check, .ActAsDropDown = False}
        AddHandler Report_Action.ItemClick, Sub()
                                                GridView1.ShowPrintPreview()
                                            End Sub
        ' `MenuREPORT` gets only `REPORT_QUICKPRINT`, and `EXPORT_REPORT_ACTION` gets only the PDF
        ' item.
        Dim MenuREPORT As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim REPORT_QUICKPRINT As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler REPORT_QUICKPRINT.ItemClick, Sub()
                                                    GridView1.Print()
                                                End Sub
        Dim EXPORT_REPORT_ACTION As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim REPORT_ACTION_Pdf As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}

        EXPORT_REPORT_ACTION.AddItems(REPORT_ACTION_Pdf)

        MenuREPORT.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {REPORT_QUICKPRINT})

        ExportTo.AddItems(PDF)

        'Add Item to action group
        Dim Action_Group As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' `AddRange` takes an array of links; the array order is the left-to-right order in the
        ' group.
        Action_Group.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Report_Action})
        'End of Action Group


        'ADD Refresh Item
        Dim REFRESH_ACTION As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}

        ' The Refresh group reloads the grid for whatever dates the two date editors currently
        ' hold.
        Dim Refersh_Action_Group = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Refersh_Action_Group.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {REFRESH_ACTION})
        AddHandler REFRESH_ACTION.ItemClick, Sub()
                                                 refresh()
                                             End Sub
        'ENd of Refresh Item


        Dim Excel_Export_Item = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' Ids come from the ribbon manager's `GetNewItemId`, so each new item gets an id distinct
        ' from those the manager has already handed out.
        Dim btnExportExcel As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        AddHandler btnExportExcel.ItemClick, Sub()
                                                 ' Exports the grid as it is displayed, including its
                                                 ' current sort, grouping and filter, to an `.xls`
                                                 ' file chosen by the user.
                                                 ExporttoItem()
                                             End Sub
        Excel_Export_Item.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnExportExcel})
        'End of Export to Excel  Item

        Dim ClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' Clearing sort, grouping or filter changes only the view. `refresh` then refills the data
        ' source from the database with the current dates.
        AddHandler ClearSort.ItemClick, Sub()
                                            GridView1.ClearSorting()
                                            refresh()
                                        End Sub

        Dim ClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ClearGroup.ItemClick, Sub()
                                             GridView1.ClearGrouping()
                                             refresh()
                                         End Sub

        Dim ClearFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ClearFilter.ItemClick, Sub()
                                              ' An empty filter string removes every active filter
                                              ' from the view, column filters and custom ones
                                              ' alike.
                                              GridView1.ActiveFilterString = ""
                                              refresh()
                                          End Sub

        Dim Additional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The array order here sets the order of the buttons in the Additional group: group, sort,
        ' filter.
        Additional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGroup, ClearSort, ClearFilter})

        'Start View Item
        Dim chkMGroupTopItem = New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        ' The check editor is a repository item. Its `EditValueChanged` sender is the in-place
        ' editor, which is why the handlers cast the sender to `BaseEdit` to read the new value.
        chkMGroupTopItem.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        ' A transparent background lets the check box blend with the ribbon group instead of
        ' drawing its own box colour.
        chkMGroupTopItem.Edit.Appearance.BackColor = Color.Transparent

        AddHandler chkMGroupTopItem.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                               ' The editor's new value True turns fixed groups on;
                                                               ' the box starts unticked, as the grid starts with
                                                               ' them off.
                                                               If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub

        ' This item starts checked, like the group-top and scrolling items.
        Dim chkMostrafooterItem = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        chkMostrafooterItem.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        chkMostrafooterItem.Edit.Appearance.BackColor = Color.Transparent

        AddHandler chkMostrafooterItem.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                  ' Reads the editor's new value:
                                                                  ' True shows the footer.
                                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                      GridView1.OptionsView.ShowFooter = True
                                                                  Else
                                                                      GridView1.OptionsView.ShowFooter = False
                                                                  End If
                                                              End Sub
        'End of show footer button

        Dim SmoothScrollingItem = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        SmoothScrollingItem.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        SmoothScrollingItem.Edit.Appearance.BackColor = Color.Transparent
        ' Unlike the two handlers above, this one reads the bar item's `EditValue`, not the
        ' sender's. Pixel scrolling is switched on when that value is `False` and off otherwise.
        AddHandler SmoothScrollingItem.Edit.EditValueChanged, Sub()
                                                                  If SmoothScrollingItem.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub

        Dim ViewItem = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The View group shows Show Footer, Fixed Group Top and Smooth Scrolling, in that order.
        ViewItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {chkMostrafooterItem, chkMGroupTopItem, SmoothScrollingItem})

        'END of View Item
        Dim SendMessageItem As New DevExpress.XtraBars.BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler SendMessageItem.ItemClick, Sub()
                                                  ' `Reporting` with the SMS mode builds no report,
                                                  ' because the report is created only for modes other
                                                  ' than SMS.
                                                  Reporting(JalteNix.Reporting.SMS)
                                              End Sub

        Dim MailItem As New DevExpress.XtraBars.BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        '===============================BAR  LINK ITEM MAIL =====================================================

        Dim Mail1Item As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        ' `MAIL_RECEIPT` has no `Case` in `Reporting`. A call with it only stops the wait
        ' indicator and returns.
        AddHandler Mail1Item.ItemClick, Sub()
                                            Reporting(JalteNix.Reporting.MAIL_RECEIPT)
                                        End Sub
        ' With `AllowHtmlText` on, the `<size>`, `<br>` and `<color>` tags make the caption render
        ' as a larger title over a grey description line.
        Dim Mail2Item As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
        ' `Reporting` turns this mode into a PDF in memory and opens the mail form with it.
        AddHandler Mail2Item.ItemClick, Sub()
                                            Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
                                        End Sub


        'End of MAIL BUTTON

        Mail1Item.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ' `NoWrap` keeps each HTML caption line on one row inside the dropdown, so the title and
        ' the description do not break further.
        Mail2Item.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        Dim NotifyAction As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        NotifyAction = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' `ShowCaptionButton = True` adds the small button in the group caption. Each click builds
        ' a new popup with Mail Setting and SMS Setting entries and shows it at the current mouse
        ' position.
        AddHandler NotifyAction.CaptionButtonClick, Sub()
                                                        Dim menu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                        Dim ViewSubMnuSupplierItem As New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                        Dim ViewSubMenuItem As New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                        AddHandler ViewSubMenuItem.ItemClick, Sub()
                                                                                                  RibbonClass.SMSMMANAGER()
                                                                                              End Sub

                                                        AddHandler ViewSubMnuSupplierItem.ItemClick, Sub()
                                                                                                         ' Opens `Email_Manager` through
                                                                                                         ' `GlobalModule.Child`, the same call `Reporting`
                                                                                                         ' uses to open the mail form.
                                                                                                         GlobalModule.Child(Email_Manager, False)
                                                                                                     End Sub

                                                        menu.AddItem(ViewSubMnuSupplierItem)
                                                        menu.AddItem(ViewSubMenuItem)
                                                        menu.ShowPopup(MousePosition)
                                                    End Sub
        ' Of the two mail items, only `Mail2Item` is added to the Mail dropdown, so the Notify
        ' group offers only the receipt-with-message path.
        MailItem.AddItems(Mail2Item)
        NotifyAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {MailItem})


        ' Groups appear on the page in this array order, from left to right.
        CustomPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Action_Group, Refersh_Action_Group, Excel_Export_Item, ViewItem, Additional, NotifyAction})
        ' The category is added to the ribbon only after its page and all groups are filled in.
        ' Selecting the page afterwards brings this form's page to the front.
        Startup.RibbonControl1.PageCategories.Add(CustomCategory)

        'Make page select it self
        Startup.RibbonControl1.SelectedPage = CustomPage

    End Sub
    ''' <summary>
    ''' Saves the grid's visible rows to an Excel `.xls` file through the save dialog, then offers
    ''' to open the file with its associated program.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            ' With no rows in the view nothing happens, and no message is shown.
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleCatRpt"
                ' The default name appends the pattern `dd_MM_yyyyhh_mm`. The year runs straight
                ' into a 12-hour hour, so the name carries no AM or PM.
                SaveFileDialog1.FileName = "ExportToSaleCatgoryRpt" & System.DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls((SaveFileDialog1.FileName.ToString()))
                    End If
                    ' The open prompt appears only after the user confirmed the dialog. Answering
                    ' Yes hands the file path to `Process.Start`.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' The log entry holds the message and the part of the stack trace that starts at its
            ' last letter `c`.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                                                              Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Acts on a report for the company and the two dates: it prints, previews, mails as a PDF or
    ''' saves to a file, chosen by `Mode`. The report ignores which row is focused. The focused row
    ''' only gates whether anything runs. The function returns no value.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        ' `Waiting` records whether the wait indicator is currently shown, so the `Catch` stops it
        ' only if it was never stopped.
        Dim Waiting As Boolean = False
        Try
            ' In VB, `CStr` of a null cell gives `Nothing`, and `Nothing <> ""` is `False`. A
            ' missing focused row or an empty "Group Name" therefore both go to the message
            ' branch.
            If CStr(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")) <> "" Then
                GlobalModule.WaitStart()
                Waiting = True
                Dim Rpt As DevExpress.XtraReports.UI.XtraReport
                ' For SMS, `Rpt` stays `Nothing`, and the `Select` below has no SMS `Case` that
                ' would use it.
                If Mode <> JalteNix.Reporting.SMS Then
                    Rpt = New Rpt_SaleReturn_CategoryWise(_CompanyCode,
                                                          DateEdit1.DateTime, DateEdit2.DateTime)
                End If

                ' Every mode except the two print modes stops the wait indicator here, before any
                ' save dialog or form opens. The print modes stop it later.
                If Mode <> JalteNix.Reporting.QUICKPRINT AndAlso Mode <> JalteNix.Reporting.PRINTSHOW Then
                    GlobalModule.WaitStop()
                    Waiting = False
                End If

                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT
                        ' The print tool is created while the wait indicator still shows. The
                        ' indicator is stopped just before the call that opens the print or
                        ' preview dialog.
                        Dim PrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        GlobalModule.WaitStop()
                        Waiting = False
                        PrintTool.Print()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim PrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        GlobalModule.WaitStop()
                        Waiting = False
                        PrintTool.ShowPreviewDialog()
                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF goes into memory rather than a file. Seeking back to position 0
                        ' lets the mail form read the stream from its start. Without the seek, the
                        ' stream would be at its end.
                        Dim MemStream As New MemoryStream
                        Rpt.ExportToPdf(MemStream)
                        MemStream.Seek(0, SeekOrigin.Begin)
                        ' The stream is passed to the new form and is not disposed here, so that
                        ' form holds it after `Rpt` is disposed.
                        GlobalModule.Child(New frmSalesReturnCategorywiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, MemStream), False)
                    Case JalteNix.Reporting.CSV

                        ' The default file name is the date followed by the mode name.
                        Dim FileSave = GlobalModule.SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToString("dd_MM_yyyy") & JalteNix.Reporting.CSV.ToString)
                        ' The report writes to the path `GlobalModule.SaveFile` returns. The user
                        ' is then told and asked whether to open the folder.
                        Rpt.ExportToCsv(FileSave)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            ' The folder path is started as the process, and the bare file name is
                            ' passed as its argument string.
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(FileSave), System.IO.Path.GetFileName(FileSave))
                        End If
                    Case JalteNix.Reporting.IMAGE
                        Dim FileSave = GlobalModule.SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToString("dd_MM_yyyy") & JalteNix.Reporting.IMAGE.ToString)
                        ' Same flow as CSV: pick a path, export, alert, then optionally open the
                        ' folder.
                        Rpt.ExportToImage(FileSave)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(FileSave), System.IO.Path.GetFileName(FileSave))
                        End If
                    Case JalteNix.Reporting.PDF
                        Dim FileSave = GlobalModule.SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToString("dd_MM_yyyy") & JalteNix.Reporting.PDF.ToString)
                        ' Same flow as CSV, but the file is written by `ExportToPdf`.
                        Rpt.ExportToPdf(FileSave)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(FileSave), System.IO.Path.GetFileName(FileSave))
                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim FileSave = GlobalModule.SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToString("dd_MM_yyyy") & JalteNix.Reporting.WEBPAGE.ToString)
                        ' Same flow as CSV, but the file is written by `ExportToHtml`.
                        Rpt.ExportToHtml(FileSave)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(FileSave), System.IO.Path.GetFileName(FileSave))
                        End If
                End Select
                ' The report is disposed after every `Case`. The SMS mode skips this because its
                ' report was never created.
                If Rpt IsNot Nothing Then Rpt.Dispose()
            Else
                ' Reached when no row with a group name is focused. The report is not built and
                ' the wait indicator is not started.
                GlobalModule.Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The wait indicator is stopped only if it was started and not yet stopped, so a
            ' failure after `WaitStop` does not call it twice.
            If Waiting Then GlobalModule.WaitStop()
            ' The full exception text is logged. The user sees only its message.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                                              Environment.NewLine & "SALES RETURN CATEGORY WISE REPORT" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.Msg(ex.Message)
        End Try


    End Function

    ''' <summary>
    ''' Reloads the grid for the current company and date range. The two editors' `DateTime` values
    ''' are used as they stand, so the range spans whatever times they hold.
    ''' </summary>
    Sub refresh()
        ' The connection string is rebuilt on every call by putting the XPO provider prefix for
        ' SQL Server in front of the connection string from settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, not by name: 0 is the company code, 1 the first date
        ' editor, 2 the second. Their order must match the query's parameter list.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' `Fill` runs the query with these values and replaces the data the grid is bound to.
        SqlDataSource1.Fill()

    End Sub


    ''' <summary>
    ''' Prepares the form once it loads: both dates are set to today, the ribbon page is built, and
    ''' the first data load runs, so the grid starts with today's returns.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The body runs through Invoke, so the controls and the ribbon are touched only on the
            ' UI thread. Task.Run just lets Load return first. An exception thrown inside the
            ' posted work is caught by its own Try and never reaches this Catch.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both editors get today's date at midnight, so the first
                                        ' load covers one day.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        ' The ribbon is built before the first `refresh`. The
                                        ' arrays give the category and page captions and the names
                                        ' used to find an older copy.
                                        CreateOwnPage({"SaleReturnCategoryWiseReport", "ctrSalesreturnCatReport"}, Color.FromArgb(146, 200, 152), {"Sale Return Category Wise Report", "pagesforSalesreturnCatReport"})
                                        refresh()
                                        ' The loading animation is stopped on both the success and
                                        ' the failure path, so a failed load does not leave it
                                        ' running.
                                        GlobalModule.StopAnimation()
                                    Catch ex As Exception
                                        GlobalModule.StopAnimation()
                                        File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                                                           Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                        ' Unlike the outer `Catch`, this one also shows the error
                                        ' message to the user after logging it.
                                        GlobalModule.Msg(ex.Message)
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                              Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid with the dates now in the two editors. A failure is logged only; no message
    ''' is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            ' The log tag marks this entry as coming from the search button, not from load or
            ' export.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt",
                              Environment.NewLine & "SALES CATEGORY WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
