' Shows a company's bank balances in a banded grid (AdvBandedGridView2) next to ledger detail, and
' adds a ribbon category of its own to the main window's ribbon. SqlDataSource1 is filtered by
' _CompanyCode and feeds the balance list. SqlDataSource2 is filtered by the colid2 value of the
' focused balance row and is filled again whenever that focus changes. Ribbon buttons send control
' to deleterec, adjust, Reporting and refresh, and most of them re-query both sources when they
' finish. Each source must have its connection string and parameter set before Fill, and Load
' fills the balance list before it reads the id for the detail query.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit
Imports DevExpress.Data.Filtering
Public Class frmBank

    ''' <summary>
    ''' Re-queries both sources. The detail query is filled first, using the colid2 value focused
    ''' when the call starts, and the company-wide balance list is filled after it. If refilling the
    ''' list moves the focus, FocusedRowChanged refills the detail for the new id.
    ''' </summary>
    Public Sub refresh()


        ' The "XpoProvider=MSSqlServer;" prefix picks the DevExpress SQL Server provider, and the
        ' rest comes from application settings. The string is set again on every call, so a
        ' changed setting takes effect on the next refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The first parameter of the first query gets the colid2 value of the focused balance row,
        ' which ties the detail rows to that balance.
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub
    ''' <summary>
    ''' Builds a contextual ribbon category on Startup's ribbon with one page and seven groups, then
    ''' selects that page. In each array argument, index 0 is the caption and index 1 is the Name.
    ''' For example, Load passes {"Bank Ledger", "ldguserbalance"}, so an earlier "ldguserbalance"
    ''' category is removed before the new one is added, and reopening the form does not stack
    ''' duplicate categories.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim customCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim customPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        ' Exit For right after Remove stops the enumeration once the ribbon has changed, so at
        ' most one same-named category is removed per call.
        For Each i As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If i.Name = customCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(i)
                Exit For
            End If
        Next

        customCategory.Pages.Add(customPage)




        Dim xNewItems As New DevExpress.XtraBars.BarButtonItem()
        ' Each new item takes a fresh id from the ribbon's bar manager, so it gets its own id
        ' among the items that manager already holds.
        xNewItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        xNewItems.Caption = "New"
        ' Glyphs are loaded from paths relative to the process's current directory. If a file is
        ' missing, the Bitmap constructor throws and the page is not built.
        xNewItems.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler xNewItems.ItemClick, Sub(senderNewItems As Object, NewItems As DevExpress.XtraBars.ItemClickEventArgs)

                                            ' Opens New_Bank_Ledger with an empty mode and id 0,
                                            ' whereas adjust passes "adjust" and the focused id.
                                            ' The refill that follows repeats refresh but fills
                                            ' the balance list before the detail.
                                            Child(New New_Bank_Ledger("", 0), False)
                                            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                            SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                            SqlDataSource1.Fill()
                                            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
                                            SqlDataSource2.Fill()

                                        End Sub
        Dim NewItemsPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        NewItemsPageGroup.ItemLinks.AddRange({xNewItems})


        Dim xDeleteItems As New DevExpress.XtraBars.BarButtonItem()
        xDeleteItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        xDeleteItems.Caption = "Remove"
        xDeleteItems.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler xDeleteItems.ItemClick, Sub(senderDeleteItems As Object, eDeleteItems As DevExpress.XtraBars.ItemClickEventArgs)

                                               ' refresh runs after deleterec even when CheckRow
                                               ' refused or the delete failed, so the grids always
                                               ' show what is in the database afterwards.
                                               deleterec()
                                               refresh()

                                           End Sub
        Dim DeleteItemsPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        DeleteItemsPageGroup.ItemLinks.AddRange({xDeleteItems})




        Dim xadjustItems As New DevExpress.XtraBars.BarButtonItem()
        xadjustItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        xadjustItems.Caption = "Adjust"
        xadjustItems.LargeGlyph = New Bitmap("Images\Convert_32x32.png")
        AddHandler xadjustItems.ItemClick, Sub(senderadjustItems As Object, eadjustItems As DevExpress.XtraBars.ItemClickEventArgs)

                                               ' Opens the adjust form for the focused row and then
                                               ' re-queries both sources.
                                               adjust()
                                               refresh()

                                           End Sub

        ' A split button. Because ActAsDropDown is False, clicking the main part runs the preview,
        ' while the arrow opens Report_PopupMenuControl with Quick Print and an Export To submenu.
        Dim xreportItems As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        xreportItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        xreportItems.LargeGlyph = SharedImageCollection1.ImageSource.Images("FileInternetFax.png")
        xreportItems.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        xreportItems.ActAsDropDown = False
        xreportItems.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler xreportItems.ItemClick, Sub(senderreportItems As Object, ereportItems As DevExpress.XtraBars.ItemClickEventArgs)

                                               Reporting(JalteNix.Reporting.PRINTSHOW)

                                           End Sub

        Dim Report_PopupMenuControl As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)




        Dim QuickPrintButtonPopupItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintButtonPopupItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        QuickPrintButtonPopupItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintButtonPopupItem.ItemClick, Sub(senderQuickPrintButtonPopupItem As Object, eQuickPrintButtonPopupItem As DevExpress.XtraBars.ItemClickEventArgs)

                                                            Reporting(JalteNix.Reporting.QUICKPRINT)

                                                        End Sub

        Dim ReportExportSubItem As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}

        ' The caption and the handler both select the PDF mode, so the export submenu offers PDF
        ' only.
        Dim ExcelExportButtonPopupItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True], .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        AddHandler ExcelExportButtonPopupItem.ItemClick, Sub(senderExcelExportButtonPopupItem As Object, eExcelExportButtonPopupItem As DevExpress.XtraBars.ItemClickEventArgs)

                                                             Reporting(JalteNix.Reporting.PDF)

                                                         End Sub
        ReportExportSubItem.AddItems({ExcelExportButtonPopupItem})
        Report_PopupMenuControl.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrintButtonPopupItem, ReportExportSubItem})
        xreportItems.DropDownControl = Report_PopupMenuControl

        Dim ActionPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ActionPageGroup.ItemLinks.AddRange({xadjustItems, xreportItems})

        Dim xrefreshItems As New DevExpress.XtraBars.BarButtonItem()
        xrefreshItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        xrefreshItems.Caption = "Refresh"
        xrefreshItems.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        AddHandler xrefreshItems.ItemClick, Sub(senderrefreshItems As Object, erefreshItems As DevExpress.XtraBars.ItemClickEventArgs)

                                                refresh()

                                            End Sub
        Dim refreshItemsPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refreshItemsPageGroup.ItemLinks.AddRange({xrefreshItems})
        ' Clear Sort, Clear Group and Clear Filter act on GridView1 and then call refresh, which
        ' re-queries both sources.
        Dim BtnClearSorting = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        BtnClearSorting.Id = Startup.RibbonControl1.Manager.GetNewItemId


        AddHandler BtnClearSorting.ItemClick, Sub(senderBtnClearSorting, eBtnClearSorting)

                                                  GridView1.ClearSorting()
                                                  refresh()

                                              End Sub
        Dim BtnClearGrouping = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        BtnClearGrouping.Id = Startup.RibbonControl1.Manager.GetNewItemId


        AddHandler BtnClearGrouping.ItemClick, Sub(senderBtnClearGrouping, eBtnClearGrouping)

                                                   GridView1.ClearGrouping()
                                                   refresh()

                                               End Sub
        Dim BtnClearFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        BtnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId


        AddHandler BtnClearFilter.ItemClick, Sub(senderBtnClearFilter, eBtnClearFilter)

                                                 GridView1.ActiveFilterString = ""
                                                 refresh()

                                             End Sub
        Dim AdditionalGridActionsGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        AdditionalGridActionsGroup.ItemLinks.AddRange({BtnClearGrouping, BtnClearSorting, BtnClearFilter})

        ' EditValue on the bar item sets the box's starting state; the repository check edit only
        ' decides how the box is drawn and captioned.
        Dim BarCheckItemFixedGroupTop As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        BarCheckItemFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarCheckItemFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}

        BarCheckItemFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarCheckItemFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)

                                                                        ' Checked turns fixed groups on; the test reads the
                                                                        ' editor's new value. It starts checked, as
                                                                        ' GridMajorProperty turns them on in Load.
                                                                        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                            GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                        Else
                                                                            GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                        End If

                                                                    End Sub

        ' Show Footer starts unchecked, so GridView1's footer stays hidden until the user ticks
        ' it.
        Dim BarCheckItemShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
        BarCheckItemShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarCheckItemShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}

        BarCheckItemShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarCheckItemShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)

                                                                     If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                         GridView1.OptionsView.ShowFooter = True
                                                                     Else
                                                                         GridView1.OptionsView.ShowFooter = False
                                                                     End If

                                                                 End Sub

        Dim BarCheckItemSmoothScrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        BarCheckItemSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarCheckItemSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}

        BarCheckItemSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarCheckItemSmoothScrolling.Edit.EditValueChanged, Sub()

                                                                          If BarCheckItemSmoothScrolling.EditValue = False Then
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                          Else
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                          End If

                                                                      End Sub

        Dim GridViewOptionsPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        GridViewOptionsPageGroup.ItemLinks.AddRange({BarCheckItemShowFooter, BarCheckItemFixedGroupTop, BarCheckItemSmoothScrolling})

        Dim xSendMessagerItems As New DevExpress.XtraBars.BarButtonItem()
        xSendMessagerItems.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' vbNewLine splits the caption across two lines under the large glyph.
        xSendMessagerItems.Caption = "Send" & vbNewLine & "Message"
        xSendMessagerItems.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler xSendMessagerItems.ItemClick, Sub(senderSendMessagerItems As Object, Message As DevExpress.XtraBars.ItemClickEventArgs)

                                                     Reporting(JalteNix.Reporting.SMS)

                                                 End Sub

        Dim xMailItems As New DevExpress.XtraBars.BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
        ' The caption uses DevExpress HTML-style tags, enabled by AllowHtmlText, to show a larger
        ' title over a gray description. The WordWrap settings below let that description wrap
        ' inside the menu.
        Dim receiptOnlyButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True], .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        AddHandler receiptOnlyButton.ItemClick, Sub(senderreceiptOnlyMessageItems As Object, MessageOnlyReceipt As DevExpress.XtraBars.ItemClickEventArgs)

                                                    Reporting(JalteNix.Reporting.MAIL_RECEIPT)

                                                End Sub
        Dim receiptWithMessageButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True], .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
        AddHandler receiptWithMessageButton.ItemClick, Sub(senderreceiptWithMessageButton As Object, MessageWithReceipt As DevExpress.XtraBars.ItemClickEventArgs)

                                                           Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

                                                       End Sub

        receiptOnlyButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        receiptWithMessageButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        ' Notify is the one group built here with ShowCaptionButton True. Its caption button opens
        ' a settings menu instead of running an action.
        Dim nameViewSettingsPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        AddHandler nameViewSettingsPageGroup.CaptionButtonClick, Sub()

                                                                     ' A new PopupMenu and two new items are built on
                                                                     ' every caption-button click and shown at the
                                                                     ' current mouse position.
                                                                     Dim setting As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                                     Dim MailSetting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                                     Dim SmsSEtting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}


                                                                     AddHandler SmsSEtting.ItemClick, Sub()

                                                                                                          RibbonClass.SMSMMANAGER()

                                                                                                      End Sub
                                                                     AddHandler MailSetting.ItemClick, Sub()


                                                                                                           Child(Email_Manager, False)


                                                                                                       End Sub
                                                                     setting.AddItem(MailSetting)
                                                                     setting.AddItem(SmsSEtting)
                                                                     setting.ShowPopup(System.Windows.Forms.Control.MousePosition)

                                                                 End Sub
        xMailItems.AddItems({receiptOnlyButton, receiptWithMessageButton})
        nameViewSettingsPageGroup.ItemLinks.AddRange({xSendMessagerItems, xMailItems})

        ' Add the pages to the category.

        customPage.Groups.AddRange({NewItemsPageGroup, DeleteItemsPageGroup, ActionPageGroup, refreshItemsPageGroup, GridViewOptionsPageGroup, AdditionalGridActionsGroup, nameViewSettingsPageGroup})
        ' Add the category to the RibbonControl.
        Startup.RibbonControl1.PageCategories.Add(customCategory)
        ' Selecting the page brings the new category to the front as soon as the form opens.
        Startup.RibbonControl1.SelectedPage = customPage
    End Sub


    ''' <summary>
    ''' Reads the focused balance id and, when it is above 0, builds the ledger report for every
    ''' mode except SMS, then acts by Mode. For example, id 7 with PDF loads
    ''' Bank_Ledger_Report.repx, sets its filter to "BankName =7", asks where to save, exports, and
    ''' offers to open the folder.
    ''' </summary>
    Public Function Reporting(ByVal Mode As JalteNix.Reporting)
        Dim Document_ID = 0
        Document_ID = GetRowValue(AdvBandedGridView2, colid2)

        ' An id of 0 or less, including the 0 the variable starts at, shows the prompt at the end
        ' instead of doing anything.
        If Document_ID > 0 Then
            WaitStart()
            Dim report As DevExpress.XtraReports.UI.XtraReport
            ' SMS needs no report because the notify form gets only the id. For that mode report
            ' stays Nothing, and it is never used.
            If Mode <> JalteNix.Reporting.SMS Then


                ' The layout is loaded from a path relative to the current directory, and the True
                ' argument also restores its saved state.
                report = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Bank_Ledger_Report.repx", True)

                Dim context As New DataClasses1DataContext
                Dim startDate As DateTime = Now
                Dim EndDate As DateTime = Now()
                Try
                    ' The earliest and latest ledger dates for this company and id make up the
                    ' period shown in Tag, formatted as "dd MMM yyyy". If either query throws, Tag
                    ' is left unset and the report is still produced.
                    startDate = (From i In context.Bank_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.identy = Document_ID Select i.Date).Min
                    EndDate = (From i In context.Bank_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.identy = Document_ID Select i.Date).Max
                    report.Tag = "From " & startDate.ToString("dd MMM yyyy") & " To " & EndDate.ToString("dd MMM yyyy")
                Catch ex As Exception

                End Try

                ' The report's own filter limits its rows to those whose BankName field equals the
                ' focused id, compared as the report layout defines that field.
                report.FilterString = "BankName =" & Document_ID.ToString

            End If
            ' The wait covers building the report only: it is closed before any mode below prints,
            ' previews (both block until done), exports or sends, so none leaves it on screen.
            WaitStop()

            Select Case Mode
                Case JalteNix.Reporting.QUICKPRINT
                    Dim ReportPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    ' Print sends the report straight to the default printer without a dialog,
                    ' while ShowPreviewDialog below opens a modal preview.
                    ReportPrintTool.Print()
                Case JalteNix.Reporting.PRINTSHOW
                    Dim ReportPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    ReportPrintTool.ShowPreviewDialog()
                Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                    ' The PDF is written to memory and the stream is rewound to position 0, so the
                    ' notify form reads it from the start. The stream is passed to that form and
                    ' is not closed here.
                    Dim ms As New MemoryStream
                    report.ExportToPdf(ms)
                    ms.Seek(0, SeekOrigin.Begin)
                    Child(New frmUserBalanceNotify(Document_ID, NotifyMode.Email, ms), False)
                Case JalteNix.Reporting.SMS
                    Child(New frmUserBalanceNotify(Document_ID, NotifyMode.SMS, Nothing), False)
                Case JalteNix.Reporting.CSV
                    ' Each file export follows the same steps. SaveFile gets the mode name and a
                    ' default name of the short date plus the mode name. If the returned path is
                    ' empty, the case ends without writing, showing an alert or asking to open the
                    ' folder.
                    Dim location = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                    If location = "" Then Exit Select


                    report.ExportToCsv(location)

                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")

                    If Question("Do you want to Open location of just now saved " & (Mode.ToString.ToUpper).ToString & "?") Then
                        ' Starts the folder path with the file name as its argument string, after
                        ' the user confirms.
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(location), Path.GetFileName(location))
                    End If
                Case JalteNix.Reporting.IMAGE
                    Dim location = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                    If location = "" Then Exit Select


                    report.ExportToImage(location)

                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")

                    If Question("Do you want to Open location of just now saved " & (Mode.ToString.ToUpper).ToString & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(location), Path.GetFileName(location))
                    End If

                Case JalteNix.Reporting.PDF
                    Dim location = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                    If location = "" Then Exit Select


                    report.ExportToPdf(location)

                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")

                    If Question("Do you want to Open location of just now saved " & (Mode.ToString.ToUpper).ToString & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(location), Path.GetFileName(location))
                    End If

                Case JalteNix.Reporting.WEBPAGE
                    Dim location = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                    If location = "" Then Exit Select


                    report.ExportToHtml(location)

                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")

                    If Question("Do you want to Open location of just now saved " & (Mode.ToString.ToUpper).ToString & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(location), Path.GetFileName(location))
                    End If
            End Select

        Else
            Msg("Please select one row after do action")
        End If
    End Function
    ''' <summary>
    ''' Builds the ribbon first, then applies the grid styling, then fills the data. The balance
    ''' list is filled before the detail parameter is read, so the id comes from the row
    ''' AdvBandedGridView2 focuses once its data is in.
    ''' </summary>
    Private Sub frmBusiness_Balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CreateOwnPage({"Bank Ledger", "ldguserbalance"}, Color.FromArgb(196, 101, 199), {"Bank Account", "blanacepage"})

        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

        ' With ShowGroupedColumns False, a column the user groups by is taken out of the visible
        ' columns while the grouping lasts.
        GridView1.OptionsView.ShowGroupedColumns = False

        StopAnimation()


        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode

        SqlDataSource1.Fill()
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)

        SqlDataSource2.Fill()
    End Sub


    ''' <summary>
    ''' Returns SummaryValue from the column's first summary item. A column with no summary items
    ''' makes Summary(0) throw, which the chart code in FocusedRowChanged catches.
    ''' </summary>
    Function GetTotal(ByVal col As GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' After CheckRow accepts the focused row, deletes every ledger entry whose identy matches its
    ''' colid2, then the Bank_Balances row whose id matches colBusinessBalance_id, and finally the
    ''' selected grid rows. Each ledger entry is committed by its own SubmitChanges, so entries
    ''' deleted before an error stay deleted when ErrorMessage reports it.
    ''' </summary>
    Sub deleterec()
        If CheckRow(AdvBandedGridView2) Then
            Try
                Dim Context As New DataClasses1DataContext
                ' AsEnumerable reads the whole ledger table and compares it in memory. Val turns
                ' the cell value into a number, and non-numeric text gives 0.
                Dim ledgerEntries = (From i In Context.Bank_Balance_Ledgers.AsEnumerable Where i.identy = Val(GetRowValue(AdvBandedGridView2, colid2))).Select(Function(i) i)

                For Each ledgerEntry In ledgerEntries
                    Context.Bank_Balance_Ledgers.DeleteOnSubmit(ledgerEntry)
                    Context.SubmitChanges()
                Next
                ' FirstOrDefault gives Nothing when no balance matches. DeleteOnSubmit then
                ' throws, and the catch below reports it after the ledger entries are already
                ' gone.
                Dim bankBalance = (From i In Context.Bank_Balances Where i.id = Val(GetRowValue(AdvBandedGridView2, colBusinessBalance_id))).Select(Function(i) i).FirstOrDefault

                Context.Bank_Balances.DeleteOnSubmit(bankBalance)
                Context.SubmitChanges()
                ' Takes the selected rows out of the grid view straight away; the refresh run by
                ' the Delete button then re-reads both sources.
                AdvBandedGridView2.DeleteSelectedRows()
            Catch ex As Exception
                ErrorMessage(ex)

            End Try
        End If
    End Sub


    Sub adjust()
        If CheckRow(AdvBandedGridView2) Then
            ' Opens New_Bank_Ledger in "adjust" mode with the focused balance's colid2 value,
            ' after CheckRow accepts the row.
            Child(New New_Bank_Ledger("adjust", GetRowValue(AdvBandedGridView2, colid2)), False)
        End If
    End Sub

    ''' <summary>
    ''' When the balance focus moves, refills the detail query for the new id and rebuilds the chart
    ''' from the Credit and Debit column totals. Each step has its own empty catch, so a failure in
    ''' one leaves that part as it was without stopping the other.
    ''' </summary>
    Private Sub AdvBandedGridView2_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles AdvBandedGridView2.FocusedRowChanged

        Try
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)

            SqlDataSource2.Fill()
        Catch ex As Exception

        End Try


        Try
            ' The points are cleared first, so the series holds only the Credit and Debit points
            ' from the latest totals.
            Me.ChartControl1.Series(0).Points.Clear()
            Me.ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Credit", GetTotal(colCredit)))
            Me.ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Debit", GetTotal(colDebit)))
        Catch ex As Exception

        End Try


    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

    End Sub

    ''' <summary>
    ''' Custom-draws BandedGridColumn1 only. The text is drawn without its minus sign and is
    ''' labelled by its sign, so "-250" becomes "250 Debit", while "300" and "0" become "300 Credit"
    ''' and "0 Credit". Handled then stops the default text from being drawn on top.
    ''' </summary>
    Private Sub AdvBandedGridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView2.CustomDrawCell
        Try
            If e.Column Is Me.BandedGridColumn1 Then

                Dim box As Rectangle = e.Bounds
                ' Rectangle is a structure, so moving the copy 5 pixels up and 5 pixels right
                ' leaves e.Bounds unchanged.
                box.Y = box.Y - 5
                box.X = box.X + 5
                ' DisplayText is a string compared with 0 through late binding, so it is converted to
                ' a number first. An empty text, as a null balance gives, cannot be converted and
                ' throws before Handled is set, so the cell keeps its default drawing. IIf
                ' evaluates both branches, so both Replace calls always run.
                e.Appearance.DrawString(e.Cache, IIf(e.DisplayText < 0, e.DisplayText.ToString.Replace("-", "") & " Debit", e.DisplayText.ToString.Replace("-", "") & " Credit"), box)
                e.Handled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
