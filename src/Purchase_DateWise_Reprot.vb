' Builds and runs a purchase report filtered by date range, with a DevExpress ribbon page of
' actions for the purchases grid. On load, a queued UI-thread call sets both date editors to
' today, builds the ribbon page through CreateOwnPage, and then fills the grid through refresh.
' Ribbon buttons and the search button all work through the same shared state: GridView1, the two
' date editors, _CompanyCode and Startup.RibbonControl1. Printing and preview act on the grid view
' directly. Excel export goes through ExporttoItem. The message and mail items go through
' Reporting, which builds a separate report object for the same company and dates.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI

Imports System.IO
''' <summary>
''' Every method here works on the form's own controls (GridView1, GridControl1, DateEdit1/2,
''' SqlDataSource1, SaveFileDialog1, ImageCollection1) and on the shared ribbon in
''' Startup.RibbonControl1.
''' </summary>
Public Class Purchase_DateWise_Reprot

    ''' <summary>
    ''' Each array holds the caption at index 0 and the name at index 1, so both arrays need at
    ''' least two elements. The category name is the key used to replace an earlier category of the
    ''' same name, so calling this again swaps the page instead of adding a second one.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim _RibbonPageCategory As RibbonPageCategory
        Dim _RibbonPage As RibbonPage
        ' The third constructor argument makes the category visible once it is added to the
        ' ribbon.
        _RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        _RibbonPageCategory.AutoStretchPageHeaders = True
        _RibbonPageCategory.Name = CategoryCaptionAndName(1)
        _RibbonPage = New RibbonPage(PageCaptionAndName(0))
        _RibbonPage.Name = PageCaptionAndName(1)
        ' The loop leaves right after the removal, because changing the collection while still
        ' enumerating it would throw on the next step. Only the first category with a matching
        ' name is removed.
        For Each i As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If i.Name = _RibbonPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(i)
                Exit For
            End If
        Next
        ' The page is attached to the category now, but the category joins the ribbon only at the
        ' end, after every group has been filled in.
        _RibbonPageCategory.Pages.Add(_RibbonPage)

        'Alll the Items are Here.

        'Create a QuickPrint BarButtonItem
        '-------------------------------------------------------------
        Dim _barbtnPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Each item takes a fresh id from the ribbon's bar manager, which keeps ids unique among
        ' that manager's items.
        _barbtnPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Image paths are relative to the process's working directory. A missing file makes the
        ' Bitmap constructor throw, which stops the page from being built; the load handler then
        ' logs the error.
        _barbtnPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler _barbtnPrint.ItemClick, Sub() GridView1.Print()
        '-------------------------------------------------------------

        'Create a Export to BarSubItem
        '-------------------------------------------------------------
        Dim _barListExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        _barListExport.Glyph = New Bitmap("Images\SaveHollow.png")
        'Create new BarButtonItem for PDF.
        Dim _barPDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        _barPDF.AllowStubGlyph = DefaultBoolean.True
        _barPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        'Create new BarButtonItem for the report preview.
        Dim _barReport As New DevExpress.XtraBars.BarButtonItem()
        _barReport.Caption = "Report"
        _barReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _barReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        _barReport.ButtonStyle = BarButtonStyle.DropDown
        _barReport.ActAsDropDown = False
        AddHandler _barReport.ItemClick, Sub() GridView1.ShowPrintPreview()

        ' A popup menu holding a second Quick Print item, whose click also prints the grid
        ' directly.
        Dim _PopupmenuPrint As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim _barbtnQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        _barbtnQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _barbtnQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler _barbtnQuickPrint.ItemClick, Sub() GridView1.Print()

        Dim _BarSubItemExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        _BarSubItemExport.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim _BarButtonItemPDF As New DevExpress.XtraBars.BarButtonItem()
        _BarButtonItemPDF.Caption = "PDF"
        _BarButtonItemPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _BarButtonItemPDF.AllowStubGlyph = DefaultBoolean.True
        _BarSubItemExport.AddItems(New BarButtonItem() {_BarButtonItemPDF})
        _PopupmenuPrint.ItemLinks.AddRange(New BarItem() {_barbtnQuickPrint})

        _barListExport.AddItems(New BarButtonItem() {_barPDF})

        'Create new RibbonPageGroup and add BarButtonItems.
        '-------------------------------------------------------------
        Dim _RibbonPageGroup As New RibbonPageGroup("Action")
        _RibbonPageGroup.ShowCaptionButton = False
        _RibbonPageGroup.AllowTextClipping = False
        ' The Action group holds only the Report button.
        _RibbonPageGroup.ItemLinks.AddRange(New BarItem() {_barReport})

        'Add refresh Button with Command 
        '--------------------------------------------------------------
        Dim _barbtnCreateReport As New DevExpress.XtraBars.BarButtonItem()
        _barbtnCreateReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _barbtnCreateReport.Caption = "Refresh"
        _barbtnCreateReport.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim _RibbonPageGroupRefresh As New RibbonPageGroup("Refresh")
        _RibbonPageGroupRefresh.ShowCaptionButton = False
        _RibbonPageGroupRefresh.AllowTextClipping = False
        _RibbonPageGroupRefresh.ItemLinks.AddRange(New BarItem() {_barbtnCreateReport})

        ' Refresh re-runs the data query with whatever dates are currently in the two editors.
        AddHandler _barbtnCreateReport.ItemClick, Sub() refresh()
        '-------------------------------------------------------------


        Dim _RibbonPageGroupExport As New RibbonPageGroup("Export To Excel")
        _RibbonPageGroupExport.ShowCaptionButton = False
        _RibbonPageGroupExport.AllowTextClipping = False

        Dim _barbtnExportExcel As New DevExpress.XtraBars.BarButtonItem()
        _barbtnExportExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _barbtnExportExcel.Caption = "Export To Excel"
        _barbtnExportExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        ' ExporttoItem takes no parameters; Visual Basic's relaxed delegate conversion lets it
        ' handle ItemClick anyway.
        AddHandler _barbtnExportExcel.ItemClick, AddressOf ExporttoItem

        _RibbonPageGroupExport.ItemLinks.AddRange(New BarItem() {_barbtnExportExcel})

        Dim _barBtnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        _barBtnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        _barBtnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' After clearing the sort, the data source is refilled so the grid shows freshly loaded
        ' rows.
        AddHandler _barBtnClearSort.ItemClick, Sub()
                                                   GridView1.ClearSorting()
                                                   refresh()
                                               End Sub

        Dim _barBtnclearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        _barBtnclearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        _barBtnclearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler _barBtnclearGroup.ItemClick, Sub()
                                                    GridView1.ClearGrouping()
                                                    refresh()
                                                End Sub

        Dim _barbtnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        _barbtnClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        _barbtnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler _barbtnClearFilter.ItemClick, Sub()
                                                     ' An empty filter string removes every active filter
                                                     ' from the view.
                                                     GridView1.ActiveFilterString = ""
                                                     refresh()
                                                 End Sub

        Dim _RibbonPageGroupAdditional As New RibbonPageGroup("Additional")
        _RibbonPageGroupAdditional.ShowCaptionButton = False
        _RibbonPageGroupAdditional.AllowTextClipping = False
        _RibbonPageGroupAdditional.ItemLinks.AddRange(New BarItem() {_barBtnclearGroup, _barBtnClearSort, _barbtnClearFilter})

        '------------------VIEW------------------------
        Dim _boolIsFixed As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        _boolIsFixed.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _boolIsFixed.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        _boolIsFixed.Edit.Appearance.BackColor = Color.Transparent
        ' The value is read from the in-place editor that raised the event, which holds the new
        ' check state at the moment the event fires.
        AddHandler _boolIsFixed.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                           End If
                                                       End Sub

        ' Starts checked. As with the other toggles, the footer option changes only when the user
        ' changes the check.
        Dim _boolIsFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        _boolIsFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _boolIsFooter.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        _boolIsFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler _boolIsFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub


        Dim _boolIsSmoothScrolling As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        _boolIsSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _boolIsSmoothScrolling.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        _boolIsSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        ' This handler reads the bar item's own EditValue, not the sender. An EditValue of False
        ' sets AllowPixelScrolling to True, and any other value sets it to False.
        AddHandler _boolIsSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                     If _boolIsSmoothScrolling.EditValue = False Then
                                                                         GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                     Else
                                                                         GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                     End If
                                                                 End Sub
        Dim _RibbonPageGroupView As New RibbonPageGroup("View")
        _RibbonPageGroupView.ShowCaptionButton = False
        _RibbonPageGroupView.AllowTextClipping = False
        _RibbonPageGroupView.ItemLinks.AddRange(New BarItem() {_boolIsFooter, _boolIsFixed, _boolIsSmoothScrolling})

        '-----------------------------------------------------------------------------
        Dim btnSendMessage As New DevExpress.XtraBars.BarButtonItem
        btnSendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' vbNewLine splits the caption over two lines on the large button.
        btnSendMessage.Caption = "Send" & vbNewLine & "Message"
        btnSendMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        ' The SMS mode is passed to Reporting, which skips building the report object for this
        ' mode.
        AddHandler btnSendMessage.ItemClick, Sub() Reporting(JalteNix.Reporting.SMS)

        Dim btnEmail As New BarSubItem

        btnEmail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnEmail.Caption = "Mail"
        btnEmail.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The size and color tags render only because AllowHtmlText is set on the next line,
        ' giving a bold-sized title over a grey description.
        Dim btnOnlyReceipt As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        btnOnlyReceipt.AllowHtmlText = DefaultBoolean.True
        btnOnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler btnOnlyReceipt.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT)

        Dim btnReceiptwithMessage As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        btnReceiptwithMessage.AllowHtmlText = DefaultBoolean.True
        btnReceiptwithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler btnReceiptwithMessage.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

        ' NoWrap keeps each two-line HTML caption from wrapping any further inside the dropdown
        ' menu.
        btnOnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap
        btnReceiptwithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap

        Dim RibbonPageGroup2 As New RibbonPageGroup("Notify")
        ' Only this group shows a caption button, and that button is what raises
        ' CaptionButtonClick below.
        RibbonPageGroup2.ShowCaptionButton = True
        RibbonPageGroup2.AllowTextClipping = False

        ' The lambda captures popupMenu1, so the menu is built on the first caption-button click
        ' and then reused.
        Dim popupMenu1 As DevExpress.XtraBars.PopupMenu = Nothing
        AddHandler RibbonPageGroup2.CaptionButtonClick, Sub(sender, e)
                                                            ' Once the menu exists, the handler shows it and
                                                            ' returns. The settings items and their handlers are
                                                            ' therefore created only once.
                                                            If popupMenu1 IsNot Nothing Then popupMenu1.ShowPopup(Control.MousePosition) : Return
                                                            popupMenu1 = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                            Dim btnEmailSetting As New BarButtonItem()
                                                            btnEmailSetting.AllowStubGlyph = DefaultBoolean.True
                                                            btnEmailSetting.Caption = "Mail Setting"
                                                            Dim btnSmsSetting As New BarButtonItem
                                                            btnSmsSetting.AllowStubGlyph = DefaultBoolean.True
                                                            btnSmsSetting.Caption = "SMS Setting"
                                                            ' smsItem is the same object as btnSmsSetting, not a
                                                            ' copy.
                                                            Dim smsItem = btnSmsSetting
                                                            AddHandler smsItem.ItemClick, Sub(ss, arg)
                                                                                         RibbonClass.SMSMMANAGER()
                                                                                     End Sub
                                                            AddHandler btnEmailSetting.ItemClick, Sub(ss, arg)
                                                                                                      ' Passes the Email_Manager instance to Child with
                                                                                                      ' False as the second argument, the same call shape
                                                                                                      ' used for the mail form in Reporting.
                                                                                                      Child(Email_Manager, False)
                                                                                                  End Sub
                                                            popupMenu1.AddItem(btnEmailSetting)
                                                            popupMenu1.AddItem(btnSmsSetting)
                                                            ' The menu appears at the current screen position of
                                                            ' the mouse cursor.
                                                            popupMenu1.ShowPopup(Control.MousePosition)
                                                        End Sub

        btnEmail.AddItems(New BarButtonItem() {btnReceiptwithMessage})

        RibbonPageGroup2.ItemLinks.AddRange(New BarItem() {btnEmail})
        ' The order of this array is the order in which the groups appear on the page.
        _RibbonPage.Groups.AddRange(New RibbonPageGroup() {_RibbonPageGroup, _RibbonPageGroupRefresh, _RibbonPageGroupExport, _RibbonPageGroupView, _RibbonPageGroupAdditional, RibbonPageGroup2})
        ' The category is added only after its page and groups are complete. Selecting the page
        ' then brings it to the front right away.
        Startup.RibbonControl1.PageCategories.Add(_RibbonPageCategory)
        Startup.RibbonControl1.SelectedPage = _RibbonPage
    End Sub

    ''' <summary>
    ''' Does nothing when the grid has no rows. Any exception is appended to the log instead of
    ''' being shown to the user.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseDateRpt"
                ' The suggested name ends in day_month_year followed directly by hour_minute. The
                ' hour uses a 12-hour clock, so exports made twelve hours apart within the same
                ' minute suggest the same name.
                SaveFileDialog1.FileName = "ExportToPurchaseDateRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    ' Writing happens only when a file name is present, even after the user
                    ' presses OK.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Starting a document path opens the file in the application associated
                        ' with its extension.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Visual Basic does not escape backslashes, so the path contains doubled separators,
            ' which Windows treats as one. The entry is the error message plus the part of the
            ' stack trace from its last lowercase "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine & "Export To  Purchase" & System.Environment.NewLine & ex.Message().ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The function never returns a value, so callers always get Nothing. Its work is done through
    ''' printing, exporting and opening forms.
    ''' </summary>
    Public Function Reporting(Mode As JalteNix.Reporting) As Object
        Dim report As XtraReport
        Try
            ' This checks that the focused row has an invoice date. With no focused row the cell
            ' value is Nothing, CStr keeps it Nothing, and Visual Basic compares Nothing as equal
            ' to "", so the user gets the "select one row" message instead.
            If CStr(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Invoice Date")) <> "" Then
                ' WaitStop runs once the report is built, before any dialog opens.
                WaitStart()
                ' The report is built from the company code and the date range, not from the
                ' focused row; the row only acts as the guard above.
                If Mode <> JalteNix.Reporting.SMS Then
                    report = New Rpt_PurchaseDateWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                WaitStop()
                ' Modes without a Case here, such as SMS and MAIL_RECEIPT, finish once the wait
                ' indicator has stopped.
                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT
                        Dim tool As New ReportPrintTool(report)
                        tool.Print()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim tool As New ReportPrintTool(report)
                        tool.ShowPreviewDialog()
                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is rendered into memory and rewound to position 0, so the mail
                        ' form that receives the stream reads it from the start.
                        Dim tempStream As New MemoryStream
                        report.ExportToPdf(tempStream)
                        tempStream.Seek(0, SeekOrigin.Begin)
                        'send message mail receipt with message.
                        Child(New frmPurchaseDatewiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, tempStream), False)
                    Case JalteNix.Reporting.CSV
                        ' SaveFile gets the mode name plus a suggested name made of today's short
                        ' date followed by the mode name.
                        Dim filename = GlobalModule.SaveFile(JalteNix.Reporting.CSV.ToString, (Now.ToShortDateString & JalteNix.Reporting.CSV.ToString))
                        report.ExportToCsv(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        ' The empty Then branch means the location opens only when Question
                        ' returns True.
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") = False Then
                        Else
                            ' Launches the folder path, with the saved file's name passed as the
                            ' argument.
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                    Case JalteNix.Reporting.IMAGE
                        Dim filename = GlobalModule.SaveFile(JalteNix.Reporting.IMAGE.ToString, (Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString))
                        report.ExportToImage(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") = False Then
                        Else
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                    Case JalteNix.Reporting.PDF
                        Dim filename = GlobalModule.SaveFile(JalteNix.Reporting.PDF.ToString, (Now.ToShortDateString & JalteNix.Reporting.PDF.ToString))
                        report.ExportToPdf(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") = False Then
                        Else
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim filename = GlobalModule.SaveFile(JalteNix.Reporting.WEBPAGE.ToString, (Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString))
                        report.ExportToHtml(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") = False Then
                        Else
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The wait indicator is stopped here as well, so it closes even when building the
            ' report fails.
            WaitStop()
            Msg(ex.Message)
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Purchase Invoice" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' The XpoProvider prefix tells the DevExpress data source to use its SQL Server provider. The
    ''' parameters are set by position, so their order must match the query: company code, then
    ''' start date, then end date.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query on the calling thread. This method is reached from the UI thread
        ' through the load handler, the ribbon buttons and the search button.
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Task.Run moves the work to a pool thread, which immediately marshals it back to the UI
    ''' thread with Invoke, so the body runs once the form's message loop handles it. The outer Try
    ''' sees only failures in scheduling that task, not errors inside the body.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Task.Run(Sub() Invoke(New Action(Sub()
                                                 Try
                                                     ' Both editors start at today's date, so the first
                                                     ' load shows only today's purchases.
                                                     DateEdit2.DateTime = Now.Date
                                                     DateEdit1.DateTime = Now.Date
                                                     CreateOwnPage({"PurchaseDateWiseReport",
                                                    "ctrpurchaseDateReport"}, Color.FromArgb(146, 200, 152), {"Purchase Date Wise Report",
                                                    "pagesforPurchaseDateReport"})
                                                     refresh()
                                                 Catch ex As Exception
                                                     ' Errors from building the page or from the first
                                                     ' fill are logged here. Finally then stops the
                                                     ' loading animation, whether the load succeeded or
                                                     ' failed.
                                                     File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE DATE WISE REPORT LOAD" & Environment.NewLine & ex.ToString)
                                                 Finally
                                                     StopAnimation()
                                                 End Try
                                             End Sub)))
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "PURCHASE DATE WISE REPORT LOAD" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button reloads the grid for whatever date range is currently selected, logging
    ''' any failure instead of showing it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "PURCHASE DATE WISE REPORT SEARCH" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
