' Builds and runs a ledger report screen: a grid bound to an SQL data source that is filled for
' the current company between two chosen dates. On load, both dates are set to today, a ribbon
' category with its own page is built for the screen, and the data is fetched once. The ribbon
' buttons and the search button all go through refresh, which rewrites the connection string and
' query parameters before each fill. The grid actions print, preview, export, or clear sort, group
' and filter on GridView1. Load failures are logged; search and Excel export failures are shown
' and also appended to a log file under the startup folder.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Public Class LedgerReport

    ''' <summary>
    ''' Builds the screen's ribbon category and page, then selects it. Both array arguments are read
    ''' as index 0 for the caption and index 1 for the Name, so each needs at least two elements.
    ''' The category Name is the key used to find and replace an earlier copy. Every item takes an
    ''' Id from the ribbon's manager so its Id does not collide with items already on the ribbon.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()

        Dim CustomRibbonPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim CustomRibbonPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        'Ribbon Control Prepare
        For Each mPageCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            ' Matching is by Name, not caption, so calling this again drops the earlier category
            ' and its pages before the new one is added, leaving one copy. The loop stops after
            ' the first match, so at most one category is removed per call.
            If mPageCategory.Name = CustomRibbonPageCategory.Name Then
                mPageCategory.Pages.Clear()
                Startup.RibbonControl1.PageCategories.Remove(mPageCategory)
                Exit For
            End If
        Next

        CustomRibbonPageCategory.Pages.Add(CustomRibbonPage)

        'create button
        '========================================================================================Action
        Dim BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Report"}
        BarButtonItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' New Bitmap resolves this relative path against the process's current directory and
        ' throws if the file is absent, which aborts the rest of the page build.
        BarButtonItem2.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown False splits the button. Clicking its face raises
        ' ItemClick and opens the print preview, while its arrow opens Popup_Menu2 with Quick
        ' Print and Export To.
        BarButtonItem2.ButtonStyle = BarButtonStyle.DropDown
        BarButtonItem2.ActAsDropDown = False
        AddHandler BarButtonItem2.ItemClick, AddressOf PrintPreviewOption_ItemClick

        Dim Popup_Menu2 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        '========================================================================================Quick Print Menu Option
        Dim quickPrintButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        quickPrintButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        quickPrintButton.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler quickPrintButton.ItemClick, AddressOf QuickPrintoption_ItemClick

        '========================================================================================Export To Sub Item
        Dim exportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        '========================================================================================PDF
        Dim PDFOption As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        PDFOption.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PDFOption.AllowStubGlyph = DefaultBoolean.True
        AddHandler PDFOption.ItemClick, AddressOf PDFOption_ItemClick

        ' Export To is a sub-menu that holds only PDF; Excel export has its own ribbon group.
        exportTo.AddItems(New DevExpress.XtraBars.BarItem() {PDFOption})
        Popup_Menu2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {quickPrintButton, exportTo})
        BarButtonItem2.DropDownControl = Popup_Menu2
        Dim CustomRibbonPageGroup2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        CustomRibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem2})

        Dim Reselect_All_Button As New DevExpress.XtraBars.BarButtonItem() '' Reselect_All_Button
        Reselect_All_Button.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Reselect_All_Button.Caption = "Refresh"
        Reselect_All_Button.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        '========================================================================================Refresh
        Dim CustomRibbonPageGroup3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        CustomRibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Reselect_All_Button})
        AddHandler Reselect_All_Button.ItemClick, AddressOf Reselect_All_Button_ItemClick

        '========================================================================================Export To Excel
        Dim CustomRibbonPageGroup4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim ExportToExcel As New DevExpress.XtraBars.BarButtonItem() '' ExportToExcel
        ExportToExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExportToExcel.Caption = "Export To Excel"
        ExportToExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")

        AddHandler ExportToExcel.ItemClick, AddressOf CtrCustomer_ExportToExcel_ItemClick
        CustomRibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ExportToExcel})

        '========================================================================================Additional
        Dim CustomRibbonPageGroup5 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' These three glyphs are looked up by key in ImageCollection1, unlike the other icons,
        ' which are loaded from files.
        Dim ClearSortOption As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        ClearSortOption.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim ClearGroupOption As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        ClearGroupOption.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim ClearFilterOption As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        ClearFilterOption.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        CustomRibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGroupOption, ClearSortOption, ClearFilterOption})

        AddHandler ClearGroupOption.ItemClick, AddressOf ClearGroupOption_ItemClick
        AddHandler ClearSortOption.ItemClick, AddressOf ClearSortOption_ItemClick
        AddHandler ClearFilterOption.ItemClick, AddressOf ClearFilterOption_ItemClick

        '========================================================================================Views
        Dim CustomRibbonPageGroupview As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' The starting EditValue is set before any handler is attached, so no EditValueChanged
        ' handler runs for it. EditWidth 110 gives the three check boxes in the View group the
        ' same width.
        Dim ShowFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         ' The caption is "Fixed Group Top". Checked turns
                                                         ' fixed groups on; it starts unchecked, as the grid
                                                         ' starts with them off.
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                         Else
                                                             GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                         End If
                                                     End Sub

        Dim ShowFixedFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        ShowFixedFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFixedFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        ShowFixedFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFixedFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                              ' The caption is "Show Footer", and the box reads the
                                                              ' editor's new value: checked shows the footer and
                                                              ' unchecked hides it. It starts checked, which matches the
                                                              ' designer's ShowFooter = True.
                                                              If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                  GridView1.OptionsView.ShowFooter = True
                                                              Else
                                                                  GridView1.OptionsView.ShowFooter = False
                                                              End If
                                                          End Sub

        Dim ScrollByPixel As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        ScrollByPixel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ScrollByPixel.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        ScrollByPixel.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ScrollByPixel.Edit.EditValueChanged, Sub()
                                                            ' Unlike the two handlers above, this one reads the
                                                            ' bar item's own EditValue rather than the sender
                                                            ' editor's. It turns pixel scrolling on when that
                                                            ' value equals False, and off for any other value.
                                                            If ScrollByPixel.EditValue = False Then
                                                                GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                            Else
                                                                GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                            End If
                                                        End Sub

        ' The array order sets the on-screen order: Show Footer, Fixed Group Top, Smooth
        ' Scrolling.
        CustomRibbonPageGroupview.ItemLinks.AddRange(New DevExpress.XtraBars.BarEditItem() {ShowFixedFooter, ShowFooter, ScrollByPixel})
        ''=================================
        CustomRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {CustomRibbonPageGroup2, CustomRibbonPageGroup3, CustomRibbonPageGroup4, CustomRibbonPageGroupview, CustomRibbonPageGroup5})
        ' The category is added only after its page and groups are complete. The page is then
        ' selected so the ribbon switches to this screen.
        Startup.RibbonControl1.PageCategories.Add(CustomRibbonPageCategory)
        Startup.RibbonControl1.SelectedPage = CustomRibbonPage

    End Sub
    ''' <summary>
    ''' Exports the grid's current view to an .xls file the user picks, then offers to open it. An
    ''' empty grid returns without showing a dialog. The suggested name appends the time as
    ''' day_month_year, then the 12-hour hour and minute, so 2 AM and 2 PM both give an hh of 02.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOLEDGERRPT"
                SaveFileDialog1.FileName = "EXPORTTOLEDGERRPT" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")

                If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' The length check guards only the export call; the open prompt below still
                    ' appears after any OK.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If

                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log entry joins a tag, the message, and the stack trace from its last letter c
            ' onward. AppendAllText adds to the file rather than overwriting it, but the Setting
            ' folder must already exist.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "EXPORT TO LEDGER REPROT " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid's data. The connection string is rebuilt on every call by putting the XPO
    ''' provider key in front of the stored setting. The first query's parameters are then set by
    ''' position: company code, start date, end date. Any caller that changes the dates or company
    ''' must call this for the grid to reflect the change.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        ' DateTime passes each editor's full date and time value, not just the date.
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Task.Run hands the work to a pool thread, which at once marshals it back with Invoke. The
    ''' setup therefore runs on the UI thread only after Load has returned and the message loop
    ''' picks it up. The outer Try sees only failures in starting the task. Errors during setup are
    ''' caught by the inner Try, which also stops the busy animation so it is not left running.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            System.Threading.Tasks.Task.Run(Sub()
                                                Me.Invoke(Sub()
                                                              Try

                                                              ' Both dates are set before refresh, so the first
                                                              ' query gets the same date, today at midnight, for
                                                              ' both bounds.
                                                              DateEdit1.DateTime = Now.Date
                                                              DateEdit2.DateTime = Now.Date
                                                              CreateOwnPage({"LedgerReport", "ctrLedgerReport"}, Color.FromArgb(146, 200, 152), {"Ledger Report", "pagesforLedgerReport"})
                                                              Me.refresh()

                                                              GlobalModule.StopAnimation()
                                                              Catch ex As Exception
                                                                  GlobalModule.StopAnimation()
                                                                  System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "LEDGER REPROT LOAD" & Environment.NewLine & ex.ToString())
                                                              End Try

                                                          End Sub)

                                            End Sub)
        Catch ex As Exception
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "LEDGER REPROT LOAD" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Searches with the current dates, then colours ClosingStock. Values below zero get red bold,
    ''' values above zero get green bold, and exactly zero gets neither; for example, -5 is red, 0
    ''' is plain and 12 is green. Rules are appended on each click and nothing in this class removes
    ''' them, so FormatRules grows by two per search.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.refresh()

            Dim cOutOfStockFormattingRule As New GridFormatRule()
            Dim outOfStockFormatCondition As New FormatConditionRuleExpression()
            cOutOfStockFormattingRule.Column = Me.colClosingStock
            outOfStockFormatCondition.PredefinedName = "Red Bold Text"
            outOfStockFormatCondition.Expression = "[ClosingStock] < 0"
            cOutOfStockFormattingRule.Rule = outOfStockFormatCondition
            GridView1.FormatRules.Add(cOutOfStockFormattingRule)

            Dim cOutOfStockFormattingRuleInStock As New GridFormatRule()
            Dim outOfStockFormatConditionInStock As New FormatConditionRuleExpression()
            cOutOfStockFormattingRuleInStock.Column = Me.colClosingStock
            outOfStockFormatConditionInStock.PredefinedName = "Green Bold Text"
            outOfStockFormatConditionInStock.Expression = "[ClosingStock] > 0"
            cOutOfStockFormattingRuleInStock.Rule = outOfStockFormatConditionInStock
            GridView1.FormatRules.Add(cOutOfStockFormattingRuleInStock)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Ledger Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Unlike the Excel export, this log entry uses the full ex.ToString() and then also
            ' adds the stack-trace tail.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "LEDGER REPROT REPORT SEARCH" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub CtrCustomer_ExportToExcel_ItemClick(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub

    ''' <summary>
    ''' Print sends the grid straight to the printer without a preview; the preview is opened by the
    ''' face of the Report button.
    ''' </summary>
    Private Sub QuickPrintoption_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub PrintPreviewOption_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Exports to PDF without the empty-grid check or log entry that the Excel export has; errors
    ''' are only shown. The file is named with the same timestamp pattern.
    ''' </summary>
    Private Sub PDFOption_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            SaveFileDialog1.Filter = "PDF File|*.pdf"
            SaveFileDialog1.FileName = "EXPORTTOLEDGERRPT" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
            If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso SaveFileDialog1.FileName.Length > 0 Then
                GridView1.ExportToPdf(SaveFileDialog1.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Export To PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each clear option resets one grid setting and then calls refresh, so the data is loaded
    ''' again from the database with the current dates and company.
    ''' </summary>
    Private Sub ClearSortOption_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearSorting()
        Me.refresh()
    End Sub
    Private Sub ClearFilterOption_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' An empty filter string removes the grid's active filter criteria.
        GridView1.ActiveFilterString = ""
        Me.refresh()
    End Sub

    Private Sub ClearGroupOption_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        Me.refresh()
    End Sub
    ''' <summary>
    ''' The Refresh button reloads the data the same way the search button does, but without adding
    ''' format rules.
    ''' </summary>
    Private Sub Reselect_All_Button_ItemClick(sender As Object, e As ItemClickEventArgs)
        Me.refresh()
    End Sub

End Class
