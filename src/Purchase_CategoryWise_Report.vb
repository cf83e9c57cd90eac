' Builds a ribbon page for a purchase category-wise report form and connects its buttons to a grid
' and to report output. On load, both date pickers are set to today, the ribbon category and page
' are created, and refresh fills the SQL data source with the company code and date range. Ribbon
' buttons either act on GridView1 (print, preview, clear sort, group or filter, Excel export) or
' call Reporting. Reporting builds a report for the same company and date range, then prints it,
' previews it, exports it, or passes it as a PDF stream to a notification form. Both refresh and
' Reporting read DateEdit1 and DateEdit2 when they are called, so a date change takes effect only
' on the next refresh or report action.
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.IO
Public Class Purchase_CategoryWise_Report
    ''' <summary>
    ''' Element 0 of each array is the visible caption and element 1 is the control Name. The
    ''' category Name is what lets a repeat call find and replace an earlier category. The method
    ''' builds every item first, then adds the finished category to the ribbon and selects its page.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim objPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
            .AutoStretchPageHeaders = True,
            .Name = CategoryCaptionAndName(1)
        }
        Dim objPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {
            .Name = PageCaptionAndName(1)
        }
        ' Only the first category with a matching Name is removed. Exit For ends the enumeration
        ' right after the removal, so the loop never goes on through a collection it has just
        ' changed.
        For Each Page As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If Page.Name = objPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(Page)
                Exit For
            End If
        Next
        objPageCategory.Pages.Add(objPage)

        ' Glyph paths are relative, so they resolve against the process's current directory. The
        ' Bitmap constructor throws if an image file is not there, which would stop the whole page
        ' build.
        Dim QuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' GetNewItemId gives each item a distinct Id within the ribbon's bar manager. Every item
        ' built here takes one.
        QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrint.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrint.ItemClick, AddressOf QuickPrint_ItemClick

        Dim Pdf As DevExpress.XtraBars.BarButtonItem
        Dim Report As DevExpress.XtraBars.BarButtonItem
        Dim ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportTo.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")

        Pdf = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        Pdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Pdf.Id = Startup.RibbonControl1.Manager.GetNewItemId

        ' Unlike most items here, Report is created without passing the manager and gets its
        ' caption through an initializer. Clicking it opens the grid print preview through
        ' Tolbarpdf_ItemClick.
        Report = New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        Report.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Report.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown set to False, clicking the main part of the button
        ' raises ItemClick instead of opening a menu.
        Report.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Report.ActAsDropDown = False
        AddHandler Report.ItemClick, AddressOf Tolbarpdf_ItemClick
        Dim ActionPopup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim QuickPrint1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrint1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrint1.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrint1.ItemClick, AddressOf QuickPrint1_ItemClick
        Dim ExportTodto As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportTodto.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")
        Dim Pdf1 As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
        Pdf1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Pdf1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportTodto.AddItems(Pdf1)
        ActionPopup.ItemLinks.AddRange({QuickPrint1})

        ExportTo.AddItems(Pdf)
        Dim Action As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {
                    .ShowCaptionButton = False,
                    .AllowTextClipping = False
                }
        ' The Action group holds a single link, the Report button.
        Action.ItemLinks.AddRange({Report})
        Dim btnRefresh As New DevExpress.XtraBars.BarButtonItem
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")
        Dim RefreshGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {
                    .ShowCaptionButton = False,
                    .AllowTextClipping = False
                }
        RefreshGroup.ItemLinks.AddRange({btnRefresh})
        AddHandler btnRefresh.ItemClick, AddressOf btnRefresh_ItemClick
        Dim ExportExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {
                    .ShowCaptionButton = False,
                    .AllowTextClipping = False
                }

        Dim btnExport_Excel_Item As New DevExpress.XtraBars.BarButtonItem
        btnExport_Excel_Item.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnExport_Excel_Item.Caption = "Export To Excel"
        btnExport_Excel_Item.LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")
        AddHandler btnExport_Excel_Item.ItemClick, AddressOf btnExport_Excel_ItemClick
        ExportExcel.ItemLinks.AddRange({btnExport_Excel_Item})
        ' The three clear buttons take their glyphs from ImageCollection1 by key instead of from
        ' files on disk. Each handler re-queries the data after clearing.
        Dim ClearHeroToolbar As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ClearHeroToolbar.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ClearHeroToolbar.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearHeroToolbar.ItemClick, AddressOf ClearHeroToolbar_ItemClick
        Dim ClearHeroToolbar1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearHeroToolbar1.Glyph = ImageCollection1.Images("GroupItems.png")
        ClearHeroToolbar1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearHeroToolbar1.ItemClick, AddressOf ClearHeroToolbar1_ItemClick
        Dim ClearHeroToolbar2 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ClearHeroToolbar2.Glyph = ImageCollection1.Images("FilterClear.png")
        ClearHeroToolbar2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearHeroToolbar2.ItemClick, AddressOf ClearHeroToolbar2_ItemClick
        Dim Additional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {
                    .ShowCaptionButton = False,
                    .AllowTextClipping = False
                }
        ' Display order is Clear Group, Clear Sort, Clear Filter, which differs from the order the
        ' items were created in.
        Additional.ItemLinks.AddRange({ClearHeroToolbar1, ClearHeroToolbar, ClearHeroToolbar2})
        Dim cbo As DevExpress.XtraBars.BarEditItem
        Dim cbp As DevExpress.XtraBars.BarEditItem
        Dim cbq As DevExpress.XtraBars.BarEditItem
        ' The three check items start unchecked (Fixed Group Top) or checked (Show Footer, Smooth
        ' Scrolling). Only the handlers write to GridView1, so until the user toggles a box the
        ' grid keeps its own settings.
        cbo = New DevExpress.XtraBars.BarEditItem With {
                    .EditValue = False,
                    .EditWidth = 110
                }
        cbo.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cbo.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
                    .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
                    .Caption = "Fixed Group Top",
                    .AllowFocused = False
                }
        cbo.Edit.Appearance.BackColor = Color.Transparent
        ' The handler is attached to the repository item, so sender is the in-place editor that
        ' changed. Its EditValue is the new checked state.
        AddHandler cbo.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                  Else
                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                  End If
                                              End Sub
        cbp = New DevExpress.XtraBars.BarEditItem With {
                    .EditValue = True,
                    .EditWidth = 110
                }
        cbp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cbp.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
                    .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
                    .Caption = "Show Footer",
                    .AllowFocused = False
                }
        cbp.Edit.Appearance.BackColor = Color.Transparent
        AddHandler cbp.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                      ' Footer visibility follows the check box directly:
                                                      ' checked shows the footer, unchecked hides it.
                                                      GridView1.OptionsView.ShowFooter = True
                                                  Else
                                                      GridView1.OptionsView.ShowFooter = False
                                                  End If
                                              End Sub
        cbq = New DevExpress.XtraBars.BarEditItem With {
                    .EditValue = True,
                    .EditWidth = 110
                }
        cbq.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cbq.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
                    .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
                    .Caption = "Smooth Scrolling",
                    .AllowFocused = False
                }
        cbq.Edit.Appearance.BackColor = Color.Transparent
        AddHandler cbq.Edit.EditValueChanged, Sub()
                                                  If cbq.EditValue = False Then
                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                  Else
                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                  End If
                                              End Sub

        Dim Shortcut As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {
                    .ShowCaptionButton = False,
                    .AllowTextClipping = False
                }
        ' View group order is Show Footer, Fixed Group Top, Smooth Scrolling.
        Shortcut.ItemLinks.AddRange({cbp, cbo, cbq})
        Dim btnMessage As New DevExpress.XtraBars.BarButtonItem
        btnMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnMessage.Caption = "Send" + ControlChars.NewLine + "Message"
        btnMessage.LargeGlyph = New System.Drawing.Bitmap("Images\custom mail 2.png")
        AddHandler btnMessage.ItemClick, AddressOf btnMessage_ItemClick

        Dim InfoType As New DevExpress.XtraBars.BarSubItem
        InfoType.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        InfoType.Caption = "Mail"
        InfoType.LargeGlyph = New System.Drawing.Bitmap("Images\CheckNames.png")
        ' The captions use the library's HTML-like tags, which render only because AllowHtmlText
        ' is True. They give a larger title line and a gray description line.
        Dim OnlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        OnlyReceipt.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        OnlyReceipt.Glyph = New System.Drawing.Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler OnlyReceipt.ItemClick, AddressOf OnlyReceipt_ItemClick
        Dim ReceiptWithMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        ReceiptWithMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        ReceiptWithMessage.Glyph = New System.Drawing.Bitmap("Images\MailMergeStartLabels.png")
        AddHandler ReceiptWithMessage.ItemClick, AddressOf ReceiptWithMessage_ItemClick

        ' NoWrap keeps each two-line menu caption from wrapping further inside the submenu.
        OnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ReceiptWithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Dim Notify As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {
                .ShowCaptionButton = True,
                .AllowTextClipping = False
        }
        ' The popup holding both setting items is built on the first caption button click, reused
        ' after that, and shown at the cursor.
        Dim SettingPopup As DevExpress.XtraBars.PopupMenu = Nothing
        AddHandler Notify.CaptionButtonClick, Sub()
                                                  If SettingPopup IsNot Nothing Then SettingPopup.ShowPopup(Control.MousePosition) : Return
                                                  SettingPopup = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                  Dim MailSetting As New DevExpress.XtraBars.BarButtonItem With {
                                                      .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
                                                      .Caption = "Mail Setting"
                                                  }
                                                  Dim SmsSetting As New DevExpress.XtraBars.BarButtonItem With {
                                                      .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
                                                      .Caption = "SMS Setting"
                                                  }
                                                  ' These handlers are attached only once, because the
                                                  ' items exist only in the popup that is built on the
                                                  ' first click.
                                                  AddHandler SmsSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                  AddHandler MailSetting.ItemClick, Sub() Child(Email_Manager, False)
                                                  SettingPopup.AddItem(MailSetting)
                                                  SettingPopup.AddItem(SmsSetting)
                                                  SettingPopup.ShowPopup(Control.MousePosition)
                                              End Sub
        ' ReceiptWithMessage is the only entry placed in the Mail submenu, and that submenu is the
        ' Notify group's only link.
        InfoType.AddItems(ReceiptWithMessage)
        Notify.ItemLinks.AddRange({InfoType})

        ' The groups appear left to right in this order. The category is added to the ribbon only
        ' after its page is fully populated, and the page is then made the selected one.
        objPage.Groups.AddRange({Action, RefreshGroup, ExportExcel, Shortcut, Additional, Notify})
        Startup.RibbonControl1.PageCategories.Add(objPageCategory)
        Startup.RibbonControl1.SelectedPage = objPage
    End Sub
    ''' <summary>
    ''' Exports the grid as it is currently shown to an .xls file chosen by the user. Nothing
    ''' happens when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurachaseCatRpt"
                ' The suggested name joins two-digit day and month and a four-digit year straight
                ' onto a 12-hour hour and minute. Because of the 12-hour hour, the same clock time
                ' in the morning and evening gives the same name.
                SaveFileDialog1.FileName = "ExportToPurachaseCatRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                        Return
                    Else
                        ' Process.Start on a file path opens it with the program Windows
                        ' associates with .xls.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' VB strings have no escape sequences, so the path holds doubled backslashes, which
            ' Windows path handling accepts. AppendAllText creates log.txt if needed but not the
            ' Setting folder. The entry holds the message plus the stack trace from its last "c"
            ' onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Export To Purchase " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Mode picks the output: print, preview, a PDF stream for email, or a file export. The report
    ''' is built from the company code and the two dates; the focused row only has to exist. Callers
    ''' in this file ignore the return value.
    ''' </summary>
    Public Function Reporting(ByVal Mode As JalteNix.Reporting)
        Dim Filename As Object
        Dim XtraReport As DevExpress.XtraReports.UI.XtraReport

        Try
            ' Acts only when the focused row has a non-empty "Group Name" cell. VB compares
            ' Nothing equal to "", so no focused row or an empty cell leads to the message in the
            ' Else branch.
            If CStr(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")) <> "" Then
                ' The wait indicator covers only report construction. The Catch block calls
                ' WaitStop as well, because construction may fail before this WaitStop line runs.
                WaitStart()
                ' For SMS mode no report object is created.
                If Mode <> JalteNix.Reporting.SMS Then
                    XtraReport = New Rpt_PurchaseCatgoryWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                WaitStop()
                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT
                        ' ReportPrintTool.Print sends the report to the default printer with no
                        ' dialog. PRINTSHOW opens a modal preview instead.
                        Dim PrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(XtraReport)
                        PrintTool.Print()

                    Case JalteNix.Reporting.PRINTSHOW
                        Dim PrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(XtraReport)
                        PrintTool.ShowPreviewDialog()

                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written into memory and the stream is given to the
                        ' notification form. It is not closed here, so the form can read it.
                        Dim stream As New MemoryStream()
                        XtraReport.ExportToPdf(stream)
                        ' Writing leaves the stream position at the end. Rewinding to the start
                        ' lets the receiving form read the whole PDF instead of zero bytes.
                        stream.Seek(0, System.IO.SeekOrigin.Begin)
                        Child(New frmPurchaseCategorywiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, stream), False)

                    Case JalteNix.Reporting.CSV
                        ' SaveFile receives the mode name and a default name made of the short
                        ' date followed by the mode name, for example the date text then "CSV".
                        ' Each export case below follows the same steps: choose a file, export,
                        ' show an alert, and offer to open the location.
                        Filename = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                        XtraReport.ExportToCsv(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        ' Process.Start(directory, fileName) opens the containing folder and
                        ' passes the file name as the argument string.
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))

                    Case JalteNix.Reporting.IMAGE
                        Filename = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                        XtraReport.ExportToImage(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))

                    Case JalteNix.Reporting.PDF
                        Filename = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                        XtraReport.ExportToPdf(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))

                    Case JalteNix.Reporting.WEBPAGE
                        Filename = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                        XtraReport.ExportToHtml(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Exceptions from building the report, from a save dialog or from any export all end
            ' here. The user sees only ex.Message, while the log gets the full ex.ToString under
            ' the "Purchase Invoice" label.
            WaitStop()
            Msg(ex.Message)
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Purchase Invoice" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Re-queries the grid's data for the current company and date range. It is called on load,
    ''' from the search button, from the Refresh item, and after each clear action.
    ''' </summary>
    Public Sub refresh()
        ' The connection string is rebuilt on every call. The XpoProvider prefix names the SQL
        ' Server provider for DevExpress data access in front of the stored settings string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so this order (company, start date, end date) must match
        ' the order in the query definition.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query and reloads the data source in one synchronous call, so the UI waits
        ' until the rows arrive.
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Invoke runs the whole body back on the UI thread, so the controls are touched
            ' safely. Because it is queued from a pool thread, it runs only after this Load
            ' handler has returned.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both pickers start at today, so the first query covers a
                                        ' single day.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        CreateOwnPage({"PurchaseCategoryWiseReport", "ctrPurchaseCatReport"}, Color.FromArgb(146, 200, 152), {"Purchase Category Wise Report", "pagesforPurchaseCatReport"})
                                        ' refresh runs after the ribbon is built. A failure in
                                        ' either step skips the rest and is logged by the inner
                                        ' Catch.
                                        refresh()
                                    Catch ex As Exception
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString)
                                    Finally
                                        ' StopAnimation runs whether setup succeeded or failed.
                                        StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            ' This outer Catch sees only failures in scheduling the task. Errors inside the queued
            ' work are handled by the inner Catch.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "PURCHASE CATEGORY WISE REPORT LOAD" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button re-runs the query with the dates currently shown in DateEdit1 and
    ''' DateEdit2.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "PURCHASE CATEGORY WISE REPORT SEARCH" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#Region "Action"
    Private Sub QuickPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' QuickPrint and QuickPrint1 both print the grid view as shown, with its sorting, grouping
        ' and filter.
        GridView1.Print()
    End Sub
    Private Sub Tolbarpdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Opens the grid's own print preview, not the report built in Reporting.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrint1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub btnExport_Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ExporttoItem()
    End Sub
    Private Sub ClearHeroToolbar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' After the sort is cleared, refresh reloads the rows from the database.
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearHeroToolbar1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearHeroToolbar2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string removes the active grid filter before the data is reloaded.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
    Private Sub btnMessage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(JalteNix.Reporting.SMS)
    End Sub
    Private Sub OnlyReceipt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(JalteNix.Reporting.MAIL_RECEIPT)
    End Sub

    ''' <summary>
    ''' Builds the report, turns it into a PDF in memory, and opens the notification form in email
    ''' mode with that stream.
    ''' </summary>
    Private Sub ReceiptWithMessage_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub


#End Region
End Class
