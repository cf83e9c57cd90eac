' Builds a sales report screen for one company over a date range. It has a grid filled from
' SqlDataSource1 and a ribbon page of commands around that grid. On load, both date editors are
' set to today, CreateOwnPage builds the ribbon page, and refresh runs the query. The search
' button and several ribbon buttons call refresh again. Grid commands print, preview, export to
' Excel, or reset sorting, grouping and filtering on GridView1. Reporting builds an XtraReport4
' for the same company and dates, then prints it, previews it, exports it to a file or passes it
' as a PDF stream to a mail form. Most failures are appended to Setting\log.txt under the startup
' folder.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Public Class Sales_DateWise_Reprot

    ''' <summary>
    ''' Builds a ribbon category with one page holding the Action, Refresh, Export To Excel, View,
    ''' Additional and Notify groups. It wires each placed button to a handler in this class, then
    ''' adds the category to the shared Startup ribbon and selects the page. Each array argument is
    ''' read as index 0 caption and index 1 name, so each needs at least two elements. For example,
    ''' the Load handler passes caption "Sale Date Wise Report" with name "pagesforSalesDateReport".
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String,
                              ByVal CategoryColor As Color,
                              ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()

        'adding category
        Dim newCategory As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        With newCategory
            .AutoStretchPageHeaders = True
            .Name = CategoryCaptionAndName(1)
        End With
        Dim newPage As RibbonPage = New RibbonPage(PageCaptionAndName(0))
        With newPage
            .Name = PageCaptionAndName(1)
        End With
        ' Looks up a category with the same Name, so opening this screen again replaces the old
        ' category instead of adding a second one. Exit For runs right after Remove, which stops
        ' the loop before it walks a changed collection.
        For Each category As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If category.Name = newCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(category)
                Exit For
            End If
        Next

        ' The page goes into the category here, but the category joins the ribbon only near the
        ' end, once every group is filled.
        newCategory.Pages.Add(newPage)

        Dim quickPrintItem As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Each item takes a fresh id from the shared ribbon manager, so ids stay distinct among
        ' all items that manager holds.
        quickPrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Bitmaps load from paths relative to the current directory. An exception from a missing
        ' image leaves CreateOwnPage and reaches the caller's Try.
        quickPrintItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler quickPrintItem.ItemClick, AddressOf quickPrintItem_Click

        Dim exportItem As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pdfItem As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        pdfItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        pdfItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim reportItem As New BarButtonItem With {
         .Caption = "Report"
     }
        reportItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        reportItem.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With a DropDown style but ActAsDropDown False, a click on the button raises ItemClick,
        ' which opens the grid print preview.
        reportItem.ButtonStyle = BarButtonStyle.DropDown
        reportItem.ActAsDropDown = False
        AddHandler reportItem.ItemClick, AddressOf reportItem_Click

        Dim ribbonPopupMenu As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)

        Dim quickPrintPopupItem As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        quickPrintPopupItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        quickPrintPopupItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler quickPrintPopupItem.ItemClick, AddressOf quickPrintPopupItem_Click

        Dim exportPopupItem As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportPopupItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pdfPopupItem As New BarButtonItem With {
                .Caption = "PDF"
            }
        pdfPopupItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pdfPopupItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        exportPopupItem.AddItems({pdfPopupItem})
        ribbonPopupMenu.ItemLinks.AddRange(New BarItem() {quickPrintPopupItem})
        exportItem.AddItems({pdfItem})
        ' The Action group ends up holding only the Report button.
        Dim actionGroup As New RibbonPageGroup("Action")
        With actionGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        actionGroup.ItemLinks.AddRange(New BarItem() {reportItem})


        Dim btnRefresh As New BarButtonItem()
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim RefreshGroup As New RibbonPageGroup("Refresh")
        With RefreshGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        RefreshGroup.ItemLinks.AddRange(New BarItem() {btnRefresh})
        AddHandler btnRefresh.ItemClick, AddressOf btnRefresh_Click


        Dim exportToExcell As New RibbonPageGroup("Export To Excel")
        With exportToExcell
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With

        Dim btnExportToExcel As New BarButtonItem
        btnExportToExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnExportToExcel.Caption = "Export To Excel"
        btnExportToExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        AddHandler btnExportToExcel.ItemClick, AddressOf btnExportToExcel_Click

        exportToExcell.ItemLinks.AddRange(New BarItem() {btnExportToExcel})

        'Additional Setting
        Dim btnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        With btnClearSort
            ' These glyphs come from the form's ImageCollection1 by key, not from the Images
            ' folder used by the other buttons.
            .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            AddHandler .ItemClick, AddressOf btnRemoveAllSorts_Click
        End With

        Dim btnClearGroupping As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        With btnClearGroupping
            .Glyph = ImageCollection1.Images("GroupItems.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            AddHandler .ItemClick, AddressOf btnClearGroupping_Click
        End With

        Dim btnRemoveAllFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        With btnRemoveAllFilter
            .Glyph = ImageCollection1.Images("FilterClear.png")
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            AddHandler .ItemClick, AddressOf btnRemoveAllFilter_Click
        End With

        Dim AdditionalGroup As New RibbonPageGroup("Additional")
        With AdditionalGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With
        ' This array order sets the order of the buttons in the Additional group: Clear Group,
        ' Clear Sort, Clear Filter.
        AdditionalGroup.ItemLinks.AddRange(New BarItem() {btnClearGroupping, btnClearSort, btnRemoveAllFilter})




        Dim ViewGroup As New RibbonPageGroup("View")
        With ViewGroup
            .ShowCaptionButton = False
            .AllowTextClipping = False
        End With

        ' Starts unchecked, as the grid starts with fixed groups off. The handler below turns
        ' AllowFixedGroups on when the editor's new value is True.
        Dim ShowVerticalLines As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem With {
            .EditValue = False,
            .EditWidth = 110
        }
        ShowVerticalLines.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim CheckEdit1 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Fixed Group Top",
            .AllowFocused = False
        }
        ShowVerticalLines.Edit = CheckEdit1

        ShowVerticalLines.Edit.Appearance.BackColor = Color.Transparent
        ' The handler reads the new value from the sender, which is the in-place check editor, and
        ' CBool turns it into the on/off choice.
        AddHandler ShowVerticalLines.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub

        ' Starts checked, as the designer already shows the footer. The handler maps the editor's
        ' new value True to ShowFooter = True, which matches that start state.
        Dim ShowFooter As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem With {
            .EditValue = True,
            .EditWidth = 110
        }
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim CheckEdit2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Show Footer",
            .AllowFocused = False
        }
        ShowFooter.Edit = CheckEdit2
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        ' Like the fixed-group handler, this one reads the value from the sender editor rather
        ' than from the bar item.
        AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub


        ' Starts checked, and the handler maps a stored False to pixel scrolling on. This is the
        ' same pattern as the Fixed Group Top item above.
        Dim AutoHeightPicEdit As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem With {
            .EditValue = True,
            .EditWidth = 110
        }
        AutoHeightPicEdit.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim CheckEdit3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Smooth Scrolling",
            .AllowFocused = False
        }
        AutoHeightPicEdit.Edit = CheckEdit3

        AutoHeightPicEdit.Edit.Appearance.BackColor = Color.Transparent
        ' This parameterless lambda is accepted through relaxed delegate conversion. It reads
        ' AutoHeightPicEdit.EditValue, the bar item's stored value, rather than the sender
        ' editor's value as the two handlers above do.
        AddHandler AutoHeightPicEdit.Edit.EditValueChanged, Sub()
                                                                If AutoHeightPicEdit.EditValue = False Then
                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub

        ' Sets the order of the View group: Show Footer, Fixed Group Top, Smooth Scrolling.
        ViewGroup.ItemLinks.AddRange(New BarItem() {ShowFooter, ShowVerticalLines, AutoHeightPicEdit})

        Dim btnSetMessage As New BarButtonItem()
        btnSetMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' vbCrLf splits the caption over two lines on the large button.
        btnSetMessage.Caption = "Send" & vbCrLf & "Message"
        btnSetMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler btnSetMessage.ItemClick, AddressOf btnSetMessage_Click

        Dim btnSendMessage As New BarSubItem With {
            .Caption = "Mail"
        }
        btnSendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnSendMessage.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The size, br and color tags render only because AllowHtmlText is turned on next. A click
        ' on this item goes to btnSetMessager_Click, which runs Reporting in MAIL_RECEIPT mode.
        Dim SMTPNotifyButton As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        SMTPNotifyButton.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        SMTPNotifyButton.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler SMTPNotifyButton.ItemClick, AddressOf btnSetMessager_Click

        ' Despite the variable name, a click here goes to btnGetMessage_Click, which runs
        ' Reporting in MAIL_RECEIPT_ALSO_MESSAGE mode.
        Dim btnSetMessager As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        btnSetMessager.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        btnSetMessager.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler btnSetMessager.ItemClick, AddressOf btnGetMessage_Click

        ' Lets the two-line HTML captions wrap inside the Mail drop-down menu.
        SMTPNotifyButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        btnSetMessager.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim NotifyButton As New RibbonPageGroup("Notify")
        With NotifyButton
            ' Notify is the only group with a caption button. Its click is wired below to show the
            ' mail and SMS settings menu.
            .ShowCaptionButton = True
            .AllowTextClipping = False
        End With
        ' The popup menu with its items is built once and shown at the mouse position on every
        ' caption-button click.
        Dim ribbonPopupMenu1 As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnSetting As New BarButtonItem With {
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
            .Caption = "Mail Setting"
        }
        Dim btnSMSSetting As New BarButtonItem With {
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
            .Caption = "SMS Setting"
        }
        AddHandler btnSMSSetting.ItemClick, AddressOf btnSMSSetting_Click
        AddHandler btnSetting.ItemClick, AddressOf btnSetting_Click
        ribbonPopupMenu1.AddItem(btnSetting)
        ribbonPopupMenu1.AddItem(btnSMSSetting)
        ' MousePosition is in screen coordinates, which is what ShowPopup expects, so the menu
        ' opens at the cursor.
        AddHandler NotifyButton.CaptionButtonClick, Sub(sender, args)
                                                        ribbonPopupMenu1.ShowPopup(MousePosition)
                                                    End Sub
        ' The Mail sub-menu holds just the Receipt With Message item.
        btnSendMessage.AddItems({btnSetMessager})
        NotifyButton.ItemLinks.AddRange(New BarItem() {btnSendMessage})

        ' The order of this array is the left-to-right order of the groups on the page.
        newPage.Groups.AddRange({actionGroup, RefreshGroup, exportToExcell, ViewGroup, AdditionalGroup, NotifyButton})
        Startup.RibbonControl1.PageCategories.Add(newCategory)
        ' Selection comes last, once the category and its page are in the ribbon, so the user
        ' lands on this screen's page.
        Startup.RibbonControl1.SelectedPage = newPage

    End Sub

    ''' <summary>
    ''' Exports what the grid currently shows to an .xls file the user picks, then offers to open
    ''' it. Nothing happens when the grid has no rows. Errors from the dialog, the export or the
    ''' file launch are only written to the log, never shown to the user.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleDateRpt"
                ' The suggested name is built from day_month_year followed directly by a 12-hour
                ' hour_minute. A save at 2:05 PM, for example, gives a name ending in 02_05.
                SaveFileDialog1.FileName = "ExportToSaleDateRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If (SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
                    If (SaveFileDialog1.FileName.Length > 0) Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' The prompt appears only after the dialog returned OK. Process.Start on the
                    ' file path opens it with the shell's default program for .xls.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Runs one output action, chosen by Mode, on a freshly built XtraReport4 for the current
    ''' company and the two dates. The focused row acts only as a gate; the report does not read it.
    ''' Modes with no Case below get no output: SMS builds no report at all, and MAIL_RECEIPT builds
    ''' one and then does nothing with it. Errors are shown through GlobalModule.Msg and also
    ''' logged.
    ''' </summary>
    Function Reporting(Mode As Reporting)
        Try
            ' VB string comparison treats Nothing as equal to "". So when no row is focused, the
            ' cell value is Nothing and control goes to the Else message.
            If CStr(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Invoice Date")) <> "" Then
                GlobalModule.WaitStart()

                Dim Prints As XtraReport = Nothing
                Try
                    ' SMS mode skips the report build, so Prints stays Nothing.
                    If Not Mode = Global.JalteNix.Reporting.SMS Then
                        Prints = New XtraReport4(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                    End If
                Finally
                    ' WaitStop sits in Finally so the wait indicator closes even when the
                    ' XtraReport4 constructor throws. That exception then reaches the outer Catch.
                    GlobalModule.WaitStop()
                End Try

                Select Case Mode
                    Case Global.JalteNix.Reporting.QUICKPRINT
                        Dim printTool As ReportPrintTool = New ReportPrintTool(Prints)
                        printTool.Print()
                    Case Global.JalteNix.Reporting.PRINTSHOW
                        Dim printTool As ReportPrintTool = New ReportPrintTool(Prints)
                        printTool.ShowPreviewDialog()
                    Case Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' Renders the PDF into memory and rewinds it to position 0, so the mail
                        ' form reads the document from its start. The stream is handed to
                        ' frmSalesDatewiseReport and is not disposed here.
                        Dim stream As New MemoryStream
                        Prints.ExportToPdf(stream)
                        stream.Seek(0, SeekOrigin.Begin)
                        GlobalModule.Child(New frmSalesDatewiseReport(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, stream), False)
                    Case Global.JalteNix.Reporting.CSV
                        ' The suggested file name is the current short date text followed by the
                        ' mode's enum name, such as a name ending in "CSV" here.
                        ' GlobalModule.SaveFile returns the chosen path.
                        Dim pth = GlobalModule.SaveFile(Global.JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.CSV.ToString)
                        Prints.ExportToCsv(pth)
                        GlobalModule.alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' Launches the containing folder through the shell and passes the file
                            ' name as the argument.
                            Process.Start(Path.GetDirectoryName(pth), Path.GetFileName(pth))
                        End If
                    ' IMAGE, PDF and WEBPAGE repeat the CSV steps; only the export call changes.
                    Case Global.JalteNix.Reporting.IMAGE
                        Dim pth = GlobalModule.SaveFile(Global.JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.IMAGE.ToString)
                        Prints.ExportToImage(pth)
                        GlobalModule.alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(pth), Path.GetFileName(pth))
                        End If
                    Case Global.JalteNix.Reporting.PDF
                        Dim pth = GlobalModule.SaveFile(Global.JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.PDF.ToString)
                        Prints.ExportToPdf(pth)
                        GlobalModule.alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(pth), Path.GetFileName(pth))
                        End If
                    Case Global.JalteNix.Reporting.WEBPAGE
                        Dim pth = GlobalModule.SaveFile(Global.JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & Global.JalteNix.Reporting.WEBPAGE.ToString)
                        Prints.ExportToHtml(pth)
                        GlobalModule.alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(pth), Path.GetFileName(pth))
                        End If
                End Select


            Else
                GlobalModule.Msg("Please select one row after do action")
            End If

        Catch ex As Exception
            GlobalModule.Msg(ex.Message)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    ''' <summary>
    ''' Reloads the grid data for the company and the current date range. SimpleButton1, the Refresh
    ''' button, the clear handlers and the Load body all call it.
    ''' </summary>
    Sub refresh()

        ' The connection string is rebuilt on every call from the application setting, with the
        ' XpoProvider prefix that DevExpress data sources read to choose the SQL Server provider.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position: 0 is the company code, 1 the start date and 2 the end
        ' date. They must stay in the same order as the parameters in the query's definition.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = CDate(DateEdit1.DateTime)
        SqlDataSource1.Queries(0).Parameters(2).Value = CDate(DateEdit2.DateTime)
        ' Fill runs the query with these values. Any failure is thrown to the caller, which
        ' SimpleButton1_Click and the Load body catch and log.
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Despite its name, this is the Load handler for this screen.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The task only delays the work until Load has returned. The body runs on the UI
            ' thread through Invoke. An exception thrown inside it is caught and logged by the
            ' delegate's own Try, not by the Catch below.
            System.Threading.Tasks.Task.Run(Sub()
                                                ' Task.Run only moves the work past the end of Load.
                                                ' Invoke then marshals the body back to the UI
                                                ' thread, which owns the controls and the ribbon.
                                                Invoke(Sub()
                                                           Try
                                                               ' Both dates are set before refresh reads them, so
                                                               ' the first query covers only today.
                                                               DateEdit2.DateTime = Now.Date
                                                               DateEdit1.DateTime = Now.Date
                                                               ' Color.FromArgb(146, 200, 152) is the tint of the
                                                               ' category header. The two arrays give the caption
                                                               ' and name for the category and for the page.
                                                               CreateOwnPage({"SaleDateWiseReport", "ctrSalesDateReport"}, Color.FromArgb(146, 200, 152), {"Sale Date Wise Report", "pagesforSalesDateReport"})
                                                               refresh()
                                                           Catch ex As Exception
                                                               File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES Date WISE REPORT LOAD" & Environment.NewLine & ex.ToString())
                                                           Finally
                                                               ' StopAnimation runs in Finally, so it is called
                                                               ' whether the page build and first query succeed or
                                                               ' fail.
                                                               GlobalModule.StopAnimation()
                                                           End Try
                                                       End Sub)
                                            End Sub)


        Catch ex As Exception
            ' This Catch sees only exceptions raised while the task is being started, not those
            ' raised inside the delegate.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES Date WISE REPORT LOAD" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button re-runs the query with whatever dates are now in the two editors.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES Date WISE REPORT SEARCH" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    'Quick Print
    Private Sub quickPrintItem_Click(sender As Object, e As ItemClickEventArgs)
        ' Prints the grid as it is displayed, with its sorting, grouping and filter. Reporting's
        ' QUICKPRINT mode prints XtraReport4 instead.
        GridView1.Print()
    End Sub
    'Report
    Private Sub reportItem_Click(sender As Object, e As ItemClickEventArgs)
        ' Opens the grid's own print preview, not the XtraReport4 preview.
        GridView1.ShowPrintPreview()


    End Sub
    'Quick Print in menu
    Private Sub quickPrintPopupItem_Click(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub btnExportToExcel_Click(sender As Object, e As ItemClickEventArgs)

        ' The Excel export goes through ExporttoItem, so an empty grid does nothing and errors are
        ' only logged.
        ExporttoItem()
    End Sub


    Private Sub btnRemoveAllSorts_Click(sender As Object, e As ItemClickEventArgs)
        ' Clears every sort column, then re-queries the data source.
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub btnClearGroupping_Click(sender As Object, e As ItemClickEventArgs)
        ' Removes all group columns, then re-queries the data source.
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub btnRemoveAllFilter_Click(sender As Object, e As ItemClickEventArgs)
        ' An empty filter string removes the active filter before the data source is re-queried.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
    Private Sub btnSMSSetting_Click(sender As Object, e As ItemClickEventArgs)
        ' Opens the SMS settings through RibbonClass; this screen keeps no SMS state of its own.
        RibbonClass.SMSMMANAGER()
    End Sub
    Private Sub btnSetting_Click(sender As Object, e As ItemClickEventArgs)
        ' Passes the Email_Manager default form instance to GlobalModule.Child with False.
        ' Reporting uses the same call pattern for the mail report form.
        GlobalModule.Child(Email_Manager, False)
    End Sub
    ''' <summary>
    ''' These three handlers have no parameters but are still accepted for ItemClick through relaxed
    ''' delegate conversion. Each one only picks the Mode passed to Reporting.
    ''' </summary>
    Private Sub btnSetMessage_Click()
        Reporting(Global.JalteNix.Reporting.SMS)
    End Sub
    Private Sub btnSetMessager_Click()
        Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT)
    End Sub
    Private Sub btnGetMessage_Click()
        Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub


End Class
