' Lists a company's sale invoices in GridView1, with the focused invoice's items in GridView2, and
' builds its own ribbon page whose buttons drive the rest of the class. refresh reloads the
' invoice list for _CompanyCode after the invoice, quotation and delivery forms opened here, and
' after each sort, group or filter reset. The edit, quotation and delivery actions pass the
' focused row's id through EditRecordID before their forms are built. Reporting turns the focused
' invoice into a Sale_Report to print, preview, mail or export it, while EditDelete removes an
' invoice and writes reversing balance and stock ledger rows in one transaction. Setup runs after
' Load on the UI thread: grid styling first, then the ribbon page, the nav bar and the first data
' fill.
Imports System.IO
Imports DevExpress.XtraReports.UI

Public Class Sale_InvoiceWindow
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Does nothing unless CheckRow accepts GridView1's current row. The row id goes into
    ''' EditRecordID before the form is built, because the constructor receives only the mode. The
    ''' list is reloaded afterwards so changes made in the form show up. It is declared as a
    ''' Function but returns no value, and its callers ignore the result.
    ''' </summary>
    Function EditRecord(ByVal action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New New_Sale_Invoice(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Follows the same pattern as EditRecord but opens the quotation form. The button captioned
    ''' Invoice To Quotation reaches it through TolgleQuotation with Mode.ChangeAttenstion.
    ''' </summary>
    Function QuotationRecord(ByVal action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Frm_Quotation1(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Follows the same pattern as EditRecord but opens the delivery challan form. The button
    ''' captioned Invoice To Delivery Challan reaches it through TolgleDelivery.
    ''' </summary>
    Function DeliveryRecord(ByVal action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Frm_DeliveryChallan1(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Needs no selected row: the form opens in Mode.NewRow and the list is reloaded after it.
    ''' </summary>
    Function NewRecord()
        Dim Index As Integer = GridView1.FocusedRowHandle
        Child(New New_Sale_Invoice(Mode.NewRow), False)
        refresh()
    End Function

    ''' <summary>
    ''' Each array holds a caption at index 0 and a Name at index 1. The category's Name is what
    ''' identifies it when the page is built again.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)
        HideAllHeader()

        Dim Category As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Category.AutoStretchPageHeaders = True
        Category.Name = CategoryCaptionAndName(1)
        Dim Page As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        Page.Name = PageCaptionAndName(1)


        ' Removes any category with the same Name left from an earlier build, so loading the
        ' control again does not stack duplicate categories. Only the first match is removed, and
        ' Exit For leaves the loop as soon as the collection has changed.
        For Each i As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If i.Name = Category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(i)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = Page


        Category.Pages.Add(Page)

        Dim ItemNew As DevExpress.XtraBars.BarButtonItem
        ' Every item takes a fresh Id from the ribbon's bar manager. Glyph files are read from the
        ' relative Images folder, so a missing file makes the Bitmap constructor throw and the
        ' page is never added.
        ItemNew = New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "New", .LargeGlyph = New Bitmap("Images\Version_32x32.png")}


        ' NewRecord and the other handlers take no parameters. VB's relaxed delegate conversion
        ' lets them stand in as ItemClick handlers.
        AddHandler ItemNew.ItemClick, AddressOf NewRecord

        Dim GroupNew As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New")
        GroupNew.ShowCaptionButton = False
        GroupNew.AllowTextClipping = False
        GroupNew.ItemLinks.AddRange({ItemNew})


        Dim ItemDelete As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Remove", .LargeGlyph = New Bitmap("Images\Delete_32x32.png")}

        AddHandler ItemDelete.ItemClick, AddressOf EditDelete
        Dim GroupDelete As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete")
        GroupDelete.ShowCaptionButton = False
        GroupDelete.AllowTextClipping = False
        GroupDelete.ItemLinks.AddRange({ItemDelete})


        Dim ItemEdit As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Edit", .LargeGlyph = New Bitmap("Images\Edit_32x32.png")}
        AddHandler ItemEdit.ItemClick, AddressOf EditEdit

        Dim ItemTogglIv As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Invoice To Quotation", .LargeGlyph = New Bitmap("Images\invoice.png")}
        AddHandler ItemTogglIv.ItemClick, AddressOf TolgleQuotation

        Dim ItemTogglDEl As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Invoice To Delivery Challan", .LargeGlyph = New Bitmap("Images\delivery-cart.png")}
        AddHandler ItemTogglDEl.ItemClick, AddressOf TolgleDelivery
        ' The Invoice button works on the focused invoice only. Its main part previews the
        ' Sale_Report through Reporting. Because ActAsDropDown is False, a separate arrow opens
        ' Invoicepopupmenu with Quick Print and Export To > PDF.
        Dim invoice As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Invoice"}
        invoice.Id = Startup.RibbonControl1.Manager.GetNewItemId

        invoice.LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
        invoice.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        invoice.ActAsDropDown = False
        invoice.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler invoice.ItemClick, AddressOf InvoiceReport

        Dim Invoicepopupmenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim invoiceminiprint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        invoiceminiprint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        invoiceminiprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler invoiceminiprint.ItemClick, AddressOf QuickPrint

        Dim invoicebaritemprint As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}

        Dim invoicebaritemprintpdf As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        invoicebaritemprintpdf.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler invoicebaritemprintpdf.ItemClick, AddressOf InvoiceReportPDF


        ' The Report button, by contrast, prints the grid itself as it is currently sorted,
        ' grouped and filtered. Its main part shows a print preview, and its drop-down Quick Print
        ' prints GridView1 directly.
        Dim invoiceprint As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        invoiceprint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        invoiceprint.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        invoiceprint.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        invoiceprint.ActAsDropDown = False
        AddHandler invoiceprint.ItemClick, AddressOf InvoiceReportPrint

        Dim invoiceprintpopupmenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim invoicebarprintomenuiteminvoiceprint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        invoicebarprintomenuiteminvoiceprint.Id = Startup.RibbonControl1.Manager.GetNewItemId
        invoicebarprintomenuiteminvoiceprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler invoicebarprintomenuiteminvoiceprint.ItemClick, AddressOf QuickPrints

        Dim invoicebaritemprintes As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim invoicebaritemprintespdf As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
        invoicebaritemprintespdf.Id = Startup.RibbonControl1.Manager.GetNewItemId
        invoicebaritemprintespdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        invoicebaritemprintes.AddItems(New DevExpress.XtraBars.BarButtonItem() {invoicebaritemprintespdf})


        invoiceprintpopupmenu.ItemLinks.AddRange({invoicebarprintomenuiteminvoiceprint})

        invoicebaritemprint.AddItems(New DevExpress.XtraBars.BarButtonItem() {invoicebaritemprintpdf})

        ' The Export To sub item carries the PDF entry, which exports the focused invoice through
        ' Reporting with the PDF mode.
        Invoicepopupmenu.ItemLinks.AddRange({invoiceminiprint, invoicebaritemprint})

        invoiceprint.DropDownControl = invoiceprintpopupmenu

        invoice.DropDownControl = Invoicepopupmenu

        Dim GroupAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        GroupAction.ShowCaptionButton = False
        GroupAction.AllowTextClipping = False
        ' The order of these links sets the left-to-right order of the buttons in the Action
        ' group.
        GroupAction.ItemLinks.AddRange({ItemEdit, ItemTogglIv, ItemTogglDEl, invoice, invoiceprint})


        Dim ItemRefresh As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        Dim GroupRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        GroupRefresh.ShowCaptionButton = False
        GroupRefresh.AllowTextClipping = False
        GroupRefresh.ItemLinks.AddRange({ItemRefresh})
        AddHandler ItemRefresh.ItemClick, AddressOf Refresher

        Dim ItemClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        ItemClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ItemClearSort.ItemClick, AddressOf ClearSort

        Dim ItemClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        ItemClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ItemClearGroup.ItemClick, AddressOf ClearGroup
        Dim ItemClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        ItemClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler ItemClearFilter.ItemClick, AddressOf RemoveFilter
        Dim GroupAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        GroupAdditional.ShowCaptionButton = False
        GroupAdditional.AllowTextClipping = False
        GroupAdditional.ItemLinks.AddRange({ItemClearGroup, ItemClearSort, ItemClearFilter})

        ' The fixed-group toggle reads the editor's new value: ticked turns fixed groups on. The
        ' scrolling toggle applies the opposite of its own EditValue as read inside the editor's
        ' change event: False there turns the option on, True turns it off.
        Dim ItemFixedGroup As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}}
        ItemFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ItemFixedGroup.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                             Else
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                             End If
                                                         End Sub

        ' The EditValue given in the initializer only sets the starting tick. The grid option
        ' changes only when EditValueChanged fires, and the handler is attached after the value is
        ' set.
        Dim ItemShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}}
        ItemShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ItemShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 GridView1.OptionsView.ShowFooter = True
                                                             Else
                                                                 GridView1.OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub

        Dim ItemSmoothScrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}}
        ItemSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ItemSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                  If ItemSmoothScrolling.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub

        Dim GroupView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        GroupView.ItemLinks.AddRange({ItemShowFooter, ItemFixedGroup, ItemSmoothScrolling})

        Dim ItemSendMessage As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler ItemSendMessage.ItemClick, AddressOf SendMessage

        Dim ItemMail As New DevExpress.XtraBars.BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        ' These captions use the ribbon's HTML-like markup, enabled by AllowHtmlText: a larger
        ' title line with a gray description under it. Word wrap is turned on below so the
        ' description fits inside the menu.
        Dim ItemOnlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        AddHandler ItemOnlyReceipt.ItemClick, AddressOf MailOnlyReceiptPDF

        Dim ItemReceiptWithMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
        AddHandler ItemReceiptWithMessage.ItemClick, AddressOf MailReceiptPDFAlsoMessage

        ItemOnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        ItemReceiptWithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim GroupNotify As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' Each click on the Notify group's caption button builds a new popup with Mail Setting and
        ' SMS Setting and shows it at the mouse pointer.
        AddHandler GroupNotify.CaptionButtonClick, Sub()
                                                       Dim SettingMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                       Dim MailSetting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                       Dim SMSSetting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                       AddHandler SMSSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                       AddHandler MailSetting.ItemClick, Sub() Child(Email_Manager, False)
                                                       SettingMenu.AddItem(MailSetting)
                                                       SettingMenu.AddItem(SMSSetting)
                                                       SettingMenu.ShowPopup(Control.MousePosition)
                                                   End Sub

        ItemMail.AddItems(New DevExpress.XtraBars.BarButtonItem() {ItemOnlyReceipt, ItemReceiptWithMessage})
        GroupNotify.ItemLinks.AddRange({ItemSendMessage, ItemMail})

        ' Groups appear on the page in this order. The category joins the ribbon last, once its
        ' page holds every group.
        Page.Groups.AddRange({GroupNew, GroupDelete, GroupAction, GroupRefresh, GroupView, GroupAdditional, GroupNotify})
        Startup.RibbonControl1.PageCategories.Add(Category)
    End Sub
    ''' <summary>
    ''' Inside this function the parameter Mode and the function's own name Reporting hide the enum
    ''' of the same name, which is why every case spells out Global.JalteNix.Reporting. The function
    ''' returns no value on any path.
    ''' </summary>
    Function Reporting(Mode As Reporting)
        Dim report As XtraReport
        Try

            Dim rowid As Integer = 0
            ' With no focused row, GetFocusedRowCellValue gives Nothing and CInt turns that into
            ' 0. The user then gets the selection message instead of a report.
            rowid = CInt(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id"))

            If rowid > 0 Then
                WaitStart()
                Try
                    ' SMS needs no report, so report stays Nothing in that mode. Every other
                    ' listed case below uses the report.
                    If Mode <> Global.JalteNix.Reporting.SMS Then
                        report = New Sale_Report(rowid)
                    End If
                Finally
                    ' The wait indicator is closed before any dialog or export, so it does not
                    ' stay over a modal window, and also when building the report fails.
                    WaitStop()
                End Try
                Select Case Mode
                    Case Global.JalteNix.Reporting.QUICKPRINT
                        Dim tool As New ReportPrintTool(report)
                        tool.Print()
                        Exit Select
                    Case Global.JalteNix.Reporting.PRINTSHOW
                        Dim tool As New ReportPrintTool(report)
                        tool.ShowPreviewDialog()
                        Exit Select
                    Case Global.JalteNix.Reporting.MAIL_RECEIPT, Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written into memory and rewound to position 0 so the notify
                        ' form reads it from the start, and the stream is passed on still open.
                        ' The last argument is True only for MAIL_RECEIPT, which separates
                        ' receipt-only mail from receipt with message. The fourth argument is left
                        ' at its default.
                        Dim m As New MemoryStream
                        report.ExportToPdf(m)
                        m.Seek(0, SeekOrigin.Begin)

                        Child(New frmsaleinvoicenotify(rowid, NotifyMode.Email, m, , Mode = Global.JalteNix.Reporting.MAIL_RECEIPT), False)
                        Exit Select
                    Case Global.JalteNix.Reporting.SMS
                        Child(New frmsaleinvoicenotify(rowid, NotifyMode.SMS, Nothing), False)
                        Exit Select
                    Case Global.JalteNix.Reporting.CSV
                        ' The suggested file name is the short date followed by the mode name.
                        ' After saving, Process.Start runs the directory path with the file name
                        ' as its argument when the user agrees to open the location.
                        Dim save = SaveFile(Global.JalteNix.Reporting.CSV.ToString(), Now.ToShortDateString() & Global.JalteNix.Reporting.CSV.ToString())
                        report.ExportToCsv(save)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(save), IO.Path.GetFileName(save))
                        Exit Select
                    Case Global.JalteNix.Reporting.IMAGE
                        Dim save = SaveFile(Global.JalteNix.Reporting.IMAGE.ToString(), Now.ToShortDateString() & Global.JalteNix.Reporting.IMAGE.ToString())
                        report.ExportToImage(save)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(save), IO.Path.GetFileName(save))
                        Exit Select
                    Case Global.JalteNix.Reporting.PDF
                        Dim save = SaveFile(Global.JalteNix.Reporting.PDF.ToString(), Now.ToShortDateString() & Global.JalteNix.Reporting.PDF.ToString())
                        report.ExportToPdf(save)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(save), IO.Path.GetFileName(save))

                        Exit Select
                    Case Global.JalteNix.Reporting.WEBPAGE
                        Dim save = SaveFile(Global.JalteNix.Reporting.WEBPAGE.ToString(), Now.ToShortDateString() & Global.JalteNix.Reporting.WEBPAGE.ToString())
                        report.ExportToHtml(save)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then Process.Start(IO.Path.GetDirectoryName(save), IO.Path.GetFileName(save))

                        Exit Select
                    ' Any other mode does nothing here, even though the report has already been
                    ' built.
                    Case Else
                End Select
            Else
                Msg("Please select one row after do action")
            End If

            Exit Function
        Catch ex As Exception
            ' Errors go only to the log file under the startup folder, with the exception text and
            ' part of its stack trace, and the user sees no message. WaitStop has already run
            ' through the inner Finally.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    ''' <summary>
    ''' Loads the items of the newly focused invoice into the right-hand grid. The item query
    ''' matches Invoice Code equal to the invoice id. On a failure the item grid is hidden, so it
    ''' never shows another invoice's items, and the error is shown.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ' The connection string is rebuilt from the saved settings on each focus change, with
            ' the XPO SQL Server provider prefix that refresh also uses.
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
            ' Shown again here because an earlier failure may have hidden it.
            GridView2.GridControl.Visible = True
        Catch ex As Exception
            GridView2.GridControl.Visible = False
            Msg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the nav bar with Group, Sort (A-Z) and Sort (Z-A) groups, each listing the same column
    ''' items. NavBarControl1_LinkClicked tells the three apart only by these captions, so the two
    ''' places must stay in step.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim group As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        group.Caption = "Group"
        group.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim GroupA As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        GroupA.Caption = "Sort (A-Z)"
        GroupA.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim GroupZ As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        GroupZ.Caption = "Sort (Z-A)"
        GroupZ.LargeImage = ImageCollection1.Images("SortDown.png")



        ' Each item's caption is the column's FieldName, which the click handler uses to look the
        ' column up again. An item is created for every column, but id and company code (matched
        ' case-insensitively) are never linked into a group, so they cannot be chosen.
        For Each i As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            Dim Item As DevExpress.XtraNavBar.NavBarItem
            Item = NavBarControl1.Items.Add
            Item.Caption = i.FieldName
            ' Comparing the type name marks DateTime columns with the time icon.
            If i.ColumnType.ToString = "System.DateTime" Then
                Item.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            Select Case i.FieldName.ToLower
                Case "id" : Continue For
                Case "company code" : Continue For
            End Select
            GroupA.ItemLinks.Add(Item)
            GroupZ.ItemLinks.Add(Item)
            group.ItemLinks.Add(Item)

        Next

        NavBarControl1.Groups.Add(group)
        NavBarControl1.Groups.Add(GroupA)
        NavBarControl1.Groups.Add(GroupZ)

    End Sub

    ''' <summary>
    ''' The active group's caption picks the action on the clicked column: Group sets GroupIndex 0,
    ''' and the two sort groups set ascending or descending order. A caption matching none of these
    ''' does nothing.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub


    ''' <summary>
    ''' Deletes the focused invoice and puts back the customer balance and stock. The SubmitChanges
    ''' calls run in one transaction: an exception partway through rolls back the earlier steps,
    ''' keeps the invoice and shows the error.
    ''' </summary>
    Private Sub EditDelete()


        ' Nothing happens without a selected row or if the user declines the question.
        If CheckRow(GridView1) Then
            Dim context As New DataClasses1DataContext
            If Question("Are you sure to delete this Sales Invoice?Series does not maintain.") Then


                ' The document code, business code and, further down, the grand total are all read
                ' from the grid row rather than the database, and they are read before anything is
                ' deleted.
                Dim documentcode As String = GetRowValue(GridView1, colInvoiceID)
                Dim BusinessCode As Integer = GetRowValue(GridView1, ColSaleInvoice_BusinessName)

                ' The three contexts share one connection, so the transaction below stays a
                ' single local one on it.
                Dim newsdbmlcontext As New NewsDBMLDataContext(context.Connection)
                Dim invoiceContext = New DataClasses1DataContext(context.Connection)

                Dim rowid As Integer = Val(GetRowValue(GridView1, colid))
                Try
                    Using scope As New Transactions.TransactionScope
                        ' The invoice row is deleted first. Its items follow inside the loop, each
                        ' submitted separately but all under the same scope.
                        Dim invoice As Sale_Invoice = (From i As Sale_Invoice In invoiceContext.Sale_Invoices Where i.id = rowid Select i).FirstOrDefault()
                        invoiceContext.Sale_Invoices.DeleteOnSubmit(invoice)
                        invoiceContext.SubmitChanges()

                        ' Items are matched by Invoice_Code equal to the invoice id. AsEnumerable
                        ' makes the filter run in memory over the whole item table, and the query
                        ' runs here, before the loop.
                        Dim items = (From i As Sale_Invoice_Item_List In invoiceContext.Sale_Invoice_Item_Lists.AsEnumerable Where i.Invoice_Code = rowid).Select(Function(i) i).ToList()

                        ' items holds a list, not Nothing, so this block runs even for an invoice
                        ' without items.
                        If items IsNot Nothing Then
                            ' The newest balance row for this business and company, by highest id,
                            ' gives the running balance to continue from. With no earlier row, no
                            ' balance entry is written, yet the delete still goes ahead.
                            Dim lastBalanceEntry = (From i As Business_Balance_Ledger In context.Business_Balance_Ledgers Where i.Identy = Val(BusinessCode) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()

                            If lastBalanceEntry IsNot Nothing Then
                                Dim balanceEntry As New Business_Balance_Ledger
                                balanceEntry.Date = Now
                                balanceEntry.Type = "Sale Invoice Delete"
                                balanceEntry.Note = GetRowValue(GridView1, colGrandTotal).ToString + " Ruppes Credit added"
                                balanceEntry.Doc_No = documentcode
                                balanceEntry.Company_Code = _CompanyCode
                                balanceEntry.Identy = Val(BusinessCode)
                                balanceEntry.Credit = GetRowValue(GridView1, colGrandTotal).ToString
                                ' VB adds the grand-total string as a number here because the
                                ' other operand is a Double. For example, a last closing of 1200
                                ' and a grand total of 500 give a closing of 1700 with a credit of
                                ' 500.
                                balanceEntry.Closing_Balance = Convert.ToDouble(lastBalanceEntry.Closing_Balance) + GetRowValue(GridView1, colGrandTotal).ToString

                                context.Business_Balance_Ledgers.InsertOnSubmit(balanceEntry)
                                context.SubmitChanges()
                            End If


                            For Each i In items

                                ' The latest stock row is found by item alone, with no company
                                ' filter.
                                Dim lastStockEntry = (From li As tblinventoryledger In newsdbmlcontext.tblinventoryledgers Where li.Item = Val(i.Item) Order By li.id Descending Select li).FirstOrDefault()

                                If lastStockEntry IsNot Nothing Then
                                    Dim lastAvailable As Nullable(Of Double) = lastStockEntry.Available

                                    Dim stockEntry As New tblinventoryledger
                                    ' Sold is negated and Available grows by the quantity, which
                                    ' undoes the sale: available 20 and quantity 3 give Sold -3
                                    ' and Available 23. With no earlier stock row, the item is
                                    ' still deleted but no stock row is written.
                                    stockEntry.Sold = -Convert.ToDouble(i.Quantity)
                                    stockEntry.Available = Convert.ToDouble(lastAvailable) + Convert.ToDouble(i.Quantity)
                                    stockEntry.Date = Now
                                    stockEntry.Note = "<color=Red>" + Convert.ToInt32(i.Quantity).ToString + " Item Sold"
                                    stockEntry.Type = "Sale Invoice Delete"
                                    stockEntry.Doc_No = documentcode
                                    stockEntry.Item = Val(i.Item)
                                    stockEntry.Counter_Name = GblCounterName
                                    stockEntry.User_ID = _UserName
                                    newsdbmlcontext.tblinventoryledgers.InsertOnSubmit(stockEntry)
                                    newsdbmlcontext.SubmitChanges()

                                End If
                                invoiceContext.Sale_Invoice_Item_Lists.DeleteOnSubmit(i)
                                invoiceContext.SubmitChanges()


                            Next
                            ' Reached only after the loop has handled every item. The commit
                            ' itself takes place when the Using block disposes the scope.
                            scope.Complete()
                        End If
                    End Using
                    ' The success message and reload come only after the scope is disposed without
                    ' error. Any failure jumps to the Catch instead.
                    MessageBox.Show("Delete record successful.....")
                    refresh()
                Catch ex As Exception
                    Msg(ex.Message)
                End Try
            End If


        End If


    End Sub
    ''' <summary>
    ''' Sets EditRecordID and hands over to EditRecord, which repeats the row check and opens the
    ''' invoice form in edit mode.
    ''' </summary>
    Private Sub EditEdit()

        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            EditRecord(Mode.EditRow)
        End If

    End Sub
    ''' <summary>
    ''' Opens the quotation form for the focused invoice in Mode.ChangeAttenstion.
    ''' </summary>
    Private Sub TolgleQuotation()
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            QuotationRecord(Mode.ChangeAttenstion)

        End If
    End Sub

    ''' <summary>
    ''' Opens the delivery challan form for the focused invoice in Mode.ChangeAttenstion.
    ''' </summary>
    Private Sub TolgleDelivery()
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            DeliveryRecord(Mode.ChangeAttenstion)
        End If
    End Sub
    ''' <summary>
    ''' Previews the Sale_Report for the focused invoice.
    ''' </summary>
    Private Sub InvoiceReport()
        Reporting(Global.JalteNix.Reporting.PRINTSHOW)
    End Sub
    Private Sub QuickPrint()
        Reporting(Global.JalteNix.Reporting.QUICKPRINT)
    End Sub

    Private Sub InvoiceReportPDF()
        Reporting(Global.JalteNix.Reporting.PDF)
    End Sub
    ''' <summary>
    ''' Prints the grid list itself, not a single invoice: this method shows a preview, and
    ''' QuickPrints prints directly.
    ''' </summary>
    Private Sub InvoiceReportPrint()
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrints()
        GridView1.Print()
    End Sub
    Private Sub Refresher()
        refresh()
    End Sub

    ''' <summary>
    ''' Each clear action resets one part of the view and then reloads the data from the database.
    ''' </summary>
    Private Sub ClearSort()
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub ClearGroup()
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub RemoveFilter()
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
    ''' <summary>
    ''' Reloads the invoice list for the current _CompanyCode, which is passed as the first
    ''' parameter of the first query. The connection string is set again on every call, before the
    ''' fill.
    ''' </summary>
    Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Task.Run only moves to a worker thread that immediately Invokes back to the UI thread,
        ' so Load returns first. All setup then runs on the UI thread while the worker waits. Grid
        ' styling comes before ApplyingNavBars and the first refresh. The category name ctrinvsale
        ' lets CreateOwnPage replace an earlier copy of this page.
        Task.Run(Sub() Invoke(Sub()
                                  GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                  GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                  GridView2.OptionsView.ShowColumnHeaders = False
                                  GridView2.OptionsFind.AlwaysVisible = False
                                  GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                  CreateOwnPage({"Invoice", "ctrinvsale"}, Color.FromArgb(CInt(146), CInt(200), CInt(152)), {"Sale", "pagesforsale"})
                                  ApplyingNavBars()
                                  refresh()
                                  StopAnimation()
                              End Sub))

    End Sub

    ''' <summary>
    ''' Reporting builds no report for SMS and opens the notify form with no attachment.
    ''' </summary>
    Private Sub SendMessage()
        Reporting(Global.JalteNix.Reporting.SMS)
    End Sub
    ''' <summary>
    ''' Both mail actions export the focused invoice to PDF in memory. They differ only in the flag
    ''' passed to the notify form.
    ''' </summary>
    Private Sub MailOnlyReceiptPDF()
        Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT)
    End Sub
    Private Sub MailReceiptPDFAlsoMessage()
        Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub

End Class
