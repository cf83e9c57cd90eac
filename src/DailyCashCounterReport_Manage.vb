' Builds a contextual ribbon category for a daily cash counter report form and runs the report
' query behind its grid. Ribbon buttons and the form's own buttons call into GridView1 for
' printing, preview, Excel export and clearing sorts, groups and filters. The clear actions then
' re-run the query. The company code, the two date editors and the counter box feed positional
' query parameters in refresh, and FillCounter loads the counter list. On load the ribbon is built
' first, then the report is filled, then the counter list, all on the UI thread.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid

Public Class DailyCashCounterReport_Manage
    ''' <summary>
    ''' Each string array holds the caption at index 0 and the control name at index 1. The
    ''' category's name is the key used to find and replace a copy left by an earlier opening of
    ''' this form.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)

        Call HideAllHeader()

        Dim MyCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        MyCategory.AutoStretchPageHeaders = True
        MyCategory.Name = CategoryCaptionAndName(1)

        Dim MyPage As New RibbonPage(PageCaptionAndName(0))
        MyPage.Name = PageCaptionAndName(1)

        ' If several categories share the name, the loop keeps the last match. Removing it before
        ' the new category is added stops the ribbon from showing the category twice when the form
        ' is opened again.
        Dim OldCategory As RibbonPageCategory = Nothing
        For Each C As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If C.Name = MyCategory.Name Then
                OldCategory = C
            End If
        Next
        If OldCategory IsNot Nothing Then
            Startup.RibbonControl1.PageCategories.Remove(OldCategory)
        End If

        Startup.RibbonControl1.SelectedPage = MyPage

        MyCategory.Pages.Add(MyPage)

        Dim BtnPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Every item takes a fresh Id from the ribbon's shared manager, so its id cannot clash
        ' with items that other forms have placed in the same ribbon.
        BtnPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' The image paths are relative, so they resolve against the process's current directory.
        ' Constructing a Bitmap from a file that does not exist throws, which ends the whole page
        ' build.
        BtnPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler BtnPrint.ItemClick, AddressOf QuickPrintClick_Report

        Dim ExporttoBtn As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExporttoBtn.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim ExportExcelBtnM As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        ExportExcelBtnM.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportExcelBtnM.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' The "Report" button sets the print header and opens the preview. It is the only item in
        ' the "Action" group.
        Dim BtnDesign As New DevExpress.XtraBars.BarButtonItem(), ButtonGroup0 As New RibbonPageGroup("Action")

        ButtonGroup0.ShowCaptionButton = False

        BtnDesign.Caption = "Report"
        BtnDesign.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BtnDesign.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With ActAsDropDown False, clicking the main part of the dropdown-style button raises
        ' ItemClick, which reaches Click_Report.
        BtnDesign.ButtonStyle = BarButtonStyle.DropDown
        BtnDesign.ActAsDropDown = False

        AddHandler BtnDesign.ItemClick, AddressOf Click_Report

        ButtonGroup0.AllowTextClipping = False

        ButtonGroup0.ItemLinks.AddRange(New BarItem() {BtnDesign})

        Dim PopPrint As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim PrintBtn As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        PrintBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PrintBtn.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler PrintBtn.ItemClick, AddressOf QuickPrint_Report

        Dim ExporttoBtnP As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExporttoBtnP.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim ExportExcelBtnP As New BarButtonItem()
        ExportExcelBtnP.Caption = "PDF"
        ExportExcelBtnP.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExportExcelBtnP.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        ExporttoBtnP.AddItems(New BarButtonItem() {ExportExcelBtnP})

        PopPrint.ItemLinks.AddRange(New BarItem() {PrintBtn})

        ExporttoBtn.AddItems(New BarButtonItem() {ExportExcelBtnM})

        Dim RefreshBtn As New BarButtonItem(), ButtonGroup1 As New RibbonPageGroup("Refresh")

        ButtonGroup1.ShowCaptionButton = False
        RefreshBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshBtn.Caption = "Refresh"
        RefreshBtn.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        ButtonGroup1.AllowTextClipping = False
        ButtonGroup1.ItemLinks.AddRange(New BarItem() {RefreshBtn})

        AddHandler RefreshBtn.ItemClick, AddressOf RefreshPage_Click

        Dim ButtonGroup2111 As New RibbonPageGroup("Export To Excel")
        ButtonGroup2111.ShowCaptionButton = False
        ButtonGroup2111.AllowTextClipping = False

        Dim ExportExcelBtn As New BarButtonItem()
        ExportExcelBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExportExcelBtn.Caption = "Export To Excel"
        ExportExcelBtn.LargeGlyph = New Bitmap("Images\ExportExcel.png")

        AddHandler ExportExcelBtn.ItemClick, AddressOf ExporttoExcel_Click

        ButtonGroup2111.ItemLinks.AddRange(New BarItem() {ExportExcelBtn})

        Dim BtnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These glyphs are looked up by key in the form's ImageCollection1 rather than loaded from
        ' disk.
        BtnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BtnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BtnClearSort.ItemClick, AddressOf ClearSort_Click

        Dim BtnClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BtnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        BtnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BtnClearGroup.ItemClick, AddressOf ClearGroupping_Click

        Dim BtnClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BtnClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        BtnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BtnClearFilter.ItemClick, AddressOf ClearFilter_Click

        Dim ButtonGroup222 As New RibbonPageGroup("Additional")
        ButtonGroup222.ShowCaptionButton = False
        ButtonGroup222.AllowTextClipping = False

        ' The three clear buttons go to the "Additional" group, which is placed last on the page.
        ButtonGroup222.ItemLinks.AddRange(New BarItem() {BtnClearGroup, BtnClearSort, BtnClearFilter})

        ' Each View option is a BarEditItem hosting a check editor. The handler is attached to the
        ' repository item, so the sender is the in-place editor, which is why it is cast to
        ' BaseEdit to read the new value.
        Dim FixedGroupTopBtn As BarEditItem = New BarEditItem
        FixedGroupTopBtn.EditValue = False
        FixedGroupTopBtn.EditWidth = 110
        FixedGroupTopBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim FixedGroupTopRepo As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        FixedGroupTopRepo.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        FixedGroupTopRepo.Caption = "Fixed Group Top"
        FixedGroupTopRepo.AllowFocused = False
        FixedGroupTopBtn.Edit = FixedGroupTopRepo
        FixedGroupTopBtn.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FixedGroupTopBtn.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                               ' The editor's new value True turns the option on;
                                                               ' the box starts unticked, as the grid starts with
                                                               ' fixed groups off.
                                                               If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub

        Dim ShowFooterBtn As BarEditItem = New BarEditItem
        ' Starts True so that, under the mapping below, the box agrees with the
        ' designer's ShowFooter = True.
        ShowFooterBtn.EditValue = True
        ShowFooterBtn.EditWidth = 110
        ShowFooterBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim ShowFooterRepo As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        ShowFooterRepo.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        ShowFooterRepo.Caption = "Show Footer"
        ShowFooterRepo.AllowFocused = False
        ShowFooterBtn.Edit = ShowFooterRepo
        ShowFooterBtn.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooterBtn.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub

        ' This lambda reads the bar item's EditValue through the captured SmoothScrollBtn variable
        ' instead of the sender.
        Dim SmoothScrollBtn As BarEditItem = New BarEditItem
        SmoothScrollBtn.EditValue = True
        SmoothScrollBtn.EditWidth = 110
        SmoothScrollBtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim SmoothScrollRepo As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        SmoothScrollRepo.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        SmoothScrollRepo.Caption = "Smooth Scrolling"
        SmoothScrollRepo.AllowFocused = False
        SmoothScrollBtn.Edit = SmoothScrollRepo
        SmoothScrollBtn.Edit.Appearance.BackColor = Color.Transparent
        AddHandler SmoothScrollBtn.Edit.EditValueChanged, Sub()
                                                              If SmoothScrollBtn.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                              End If
                                                          End Sub

        Dim ButtonGroup33 As New RibbonPageGroup("View")
        ButtonGroup33.ShowCaptionButton = False
        ButtonGroup33.AllowTextClipping = False
        ButtonGroup33.ItemLinks.AddRange(New BarItem() {ShowFooterBtn, FixedGroupTopBtn, SmoothScrollBtn})

        ' The array order sets the left-to-right order of the groups: Action, Refresh, Export To
        ' Excel, View, Additional.
        MyPage.Groups.AddRange(New RibbonPageGroup() {ButtonGroup0, ButtonGroup1, ButtonGroup2111, ButtonGroup33, ButtonGroup222})

        ' The category is added only after its page and groups are fully populated.
        Startup.RibbonControl1.PageCategories.Add(MyCategory)
    End Sub
    ''' <summary>
    ''' Exports only when the grid has at least one row; an empty grid returns with no message. The
    ''' file name puts the day, month and four-digit year straight before the hour and minute, with
    ''' no separator between year and hour.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "DailyCashCounterReport"
                ' HH is a 24-hour hour, so exports at 02:07 and 14:07 on the same day get
                ' different names.
                SaveFileDialog1.FileName = "DailyCashCounterReport" + Now.ToString("dd_MM_yyyyHH_mm")
                If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the rows as the grid currently shows them, so any
                        ' active sort, group and filter carry into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' The open prompt still appears if the name length check was skipped.
                    ' Process.Start opens the file with the application associated with its
                    ' extension.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' Failures are only appended to the log file under the startup folder; the user sees
            ' no message here.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To  Daily Cash Counter Report" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Loads the counter list for the current company. The connection string is rebuilt from
    ''' settings on every call, with the XpoProvider prefix that the DevExpress SqlDataSource
    ''' expects.
    ''' </summary>
    Sub FillCounter()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' VB names ignore case, so this hides the inherited Control.Refresh. Every refresh() call in
    ''' this class runs the report query rather than repainting the form. The parameters are
    ''' positional: 0 is the company, 1 the from date, 2 the to date and 3 the counter box text,
    ''' which may be empty.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Queries(0).Parameters(3).Value = CmbCounter.Text
        SqlDataSource1.Fill()
    End Sub


    ''' <summary>
    ''' The default range runs from one month back to today. AddMonths clamps to the end of a
    ''' shorter month, so the 31st of a month that follows a 30-day month gives the 30th.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The work is handed back to the UI thread through Invoke, so it runs after Load
            ' returns. The Try here only sees errors raised while starting the task; errors inside
            ' the action are caught and logged there.
            Dim I As New Action(
              Sub()
                  Me.Invoke(New Action(
                    Sub()
                      Try
                        Me.DateEdit1.DateTime = Now.Date.AddMonths(-1)
                        Me.DateEdit2.DateTime = Now.Date
                        Call CreateOwnPage(New String() {"DailyCashCounterReport", "ctrDailyCashCounterReport"}, Color.FromArgb(146, 200, 152), New String() {"Daily Cash Counter Report", "pagesforDailyCashCounterReport"})

                        ' refresh runs before FillCounter, so the first query uses whatever text
                        ' CmbCounter holds before its list is loaded.
                        refresh()
                        FillCounter()
                      Catch ex As Exception
                        IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "DAILY CASH COUNTER REPORT LOAD" & Environment.NewLine & ex.ToString)
                        MessageBox.Show(ex.Message)
                      Finally
                        ' StopAnimation runs whether the setup succeeded or failed.
                        StopAnimation()
                      End Try
                    End Sub))
              End Sub)
            ' The pool thread only posts the work back to the form, so every control access
            ' happens on the UI thread.
            Task.Run(I)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "DAILY CASH COUNTER REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the query with the current dates and counter text. Errors are logged but not shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "DAILY CASH COUNTER REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' This preview sets no header of its own, so it shows whatever RtfPageHeader the ribbon
    ''' "Report" button last set, or none.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            GridView1.ShowPrintPreview()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "DAILY CASH COUNTER REPORT PRINT" & Environment.NewLine & ex.ToString)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#Region "Ribbon Control Envent"

    ''' <summary>
    ''' Bound to the ribbon's Quick Print item; it does the same as QuickPrint_Report.
    ''' </summary>
    Private Sub QuickPrintClick_Report()
        GridView1.Print()
    End Sub
    Private Sub Click_Report()
        ' The header uses the editors' display text, for example "From Date :<from> To Date :<to>
        ' Counter :All" when the counter box is empty.
        GridView1.OptionsPrint.RtfPageHeader = "From Date :" + DateEdit1.Text + " To Date :" + DateEdit2.Text + " " + "Counter :" & IIf(CmbCounter.Text = "", "All", CmbCounter.Text)
        GridView1.ShowPrintPreview()
    End Sub
    ''' <summary>
    ''' Bound to the Quick Print item in the popup menu.
    ''' </summary>
    Private Sub QuickPrint_Report()
        GridView1.Print()
    End Sub

    Private Sub RefreshPage_Click()
        refresh()
    End Sub
    Private Sub ExporttoExcel_Click()
        ExporttoItem()
    End Sub
    ''' <summary>
    ''' Each clear action resets the view state and then re-queries, so the grid reloads from the
    ''' database with the same date range and counter.
    ''' </summary>
    Private Sub ClearSort_Click()
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroupping_Click()
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter_Click()
        ' An empty filter string removes every column filter and any filter panel criteria at
        ' once.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

#End Region

End Class
