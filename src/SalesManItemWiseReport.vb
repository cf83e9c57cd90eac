' Shows a salesman item-wise sales grid for one company and date range, and gives it its own
' contextual ribbon page on the shared startup ribbon. On load the form sets both date pickers to
' today, builds the ribbon category and page, then fills the grid's SQL data source through
' refresh. The Refresh button, the search button and the clear-sort, clear-group and clear-filter
' buttons all call refresh as well. The ribbon buttons act on GridView1 for preview, printing, PDF
' and XLS export through the shared SaveFileDialog1, and view options. Failures in load, search
' and Excel export are appended to a log file under the application's Setting folder rather than
' shown to the user.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.Spreadsheet
Imports DevExpress.Office.Utils
Imports System.Math
Imports System.IO
Imports System.Threading.Tasks
''' <summary>
''' Form that owns GridView1, SqlDataSource1, the two date editors and SaveFileDialog1, and reads
''' the shared ribbon through Startup.RibbonControl1.
''' </summary>
Public Class SalesManItemWiseReport


    ''' <summary>
    ''' Both string arrays are read by position: element 0 is the visible caption and element 1 is
    ''' the control name. For example, the load handler passes {"SalesManItemWiseReport",
    ''' "ctrSalesManItemWiseReport"}, which gives a category captioned SalesManItemWiseReport and
    ''' named ctrSalesManItemWiseReport.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        Call HideAllHeader()
        Dim Cate As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Cate.AutoStretchPageHeaders = True
        Cate.Name = CategoryCaptionAndName(1)
        Dim RPage As New RibbonPage(PageCaptionAndName(0))
        RPage.Name = PageCaptionAndName(1)
        ' A category left over from an earlier opening of this form is found by name and removed
        ' before the new one is added, so opening the form again does not stack duplicate ribbon
        ' categories; Exit For stops at the first match, so at most one is removed.
        For Each item As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If item.Name = Cate.Name Then
                item.Pages.Clear()
                Startup.RibbonControl1.PageCategories.Remove(item)
                Exit For
            End If
        Next
        Cate.Pages.Add(RPage)
        Dim ExportExcelButton As New BarButtonItem()
        With ExportExcelButton
            .Caption = "Report"
            ' Every item takes its Id from the ribbon's bar manager so it does not clash with
            ' items other forms have already put on the shared ribbon.
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ' The glyph paths are relative to the process's current directory; if a file is
            ' missing the Bitmap constructor throws, which ends page building and is caught and
            ' logged by the load handler.
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            .ButtonStyle = BarButtonStyle.DropDown
            .ActAsDropDown = False
        End With
        ' Clicking the button face opens the grid's print preview, while the arrow opens the popup
        ' below with Quick Print and Export To PDF.
        AddHandler ExportExcelButton.ItemClick, Sub() GridView1.ShowPrintPreview()
        Dim popup As New PopupMenu(Startup.RibbonControl1.Manager)
        ExportExcelButton.DropDownControl = popup
        Dim QuickPrintMenu As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintMenu.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrintMenu.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintMenu.ItemClick, Sub() GridView1.Print()
        Dim ExportSubMenu As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportSubMenu.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim ExportToPDFMenu As New BarButtonItem()
        With ExportToPDFMenu
            .Caption = "PDF"
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        End With
        AddHandler ExportToPDFMenu.ItemClick, Sub()
                                                  SaveFileDialog1.Filter = "PDF File|*.pdf"
                                                  ' The default name is the report prefix plus
                                                  ' day_month_year and a 12-hour clock time with no
                                                  ' AM/PM marker, so exports at the same hour and
                                                  ' minute in the morning and afternoon of one day get
                                                  ' the same suggested name.
                                                  SaveFileDialog1.FileName = "EXPORTTOSALESMANITEMWISEREPORT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                                                  If SaveFileDialog1.ShowDialog() = DialogResult.OK Then GridView1.ExportToPdf(SaveFileDialog1.FileName)
                                              End Sub
        ExportSubMenu.AddItems(New BarButtonItem() {ExportToPDFMenu})
        popup.ItemLinks.AddRange(New BarItem() {QuickPrintMenu, ExportSubMenu})
        Dim ActionsGroupOutTrial As New RibbonPageGroup("Action")
        ActionsGroupOutTrial.ShowCaptionButton = False
        ActionsGroupOutTrial.AllowTextClipping = False
        ActionsGroupOutTrial.ItemLinks.AddRange(New BarItem() {ExportExcelButton})
        Dim RefreshButtn As New BarButtonItem()
        With RefreshButtn
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Refresh"
            .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        End With
        Dim RefreshGroupOutTrial As New RibbonPageGroup("Refresh")
        RefreshGroupOutTrial.ShowCaptionButton = False
        RefreshGroupOutTrial.AllowTextClipping = False
        RefreshGroupOutTrial.ItemLinks.AddRange(New BarItem() {RefreshButtn})
        AddHandler RefreshButtn.ItemClick, Sub() refresh()
        Dim GroupExportExcel As New RibbonPageGroup("Export To Excel")
        GroupExportExcel.ShowCaptionButton = False
        GroupExportExcel.AllowTextClipping = False
        Dim ExportToExcel As New BarButtonItem()
        With ExportToExcel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler ExportToExcel.ItemClick, Sub() ExporttoItem()
        GroupExportExcel.ItemLinks.AddRange(New BarButtonItem() {ExportToExcel})
        Dim Clear_Sort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        Clear_Sort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Clear_Sort.Glyph = ImageCollection1.Images.Item("SortRemoveAllSorts.png")
        ' Each clear command resets one grid option and then reloads the data from the database
        ' with refresh.
        AddHandler Clear_Sort.ItemClick, Sub()
                                             GridView1.ClearSorting()
                                             refresh()
                                         End Sub
        Dim Clear_Group As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        Clear_Group.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Clear_Group.Glyph = ImageCollection1.Images.Item("GroupItems.png")
        AddHandler Clear_Group.ItemClick, Sub()
                                              GridView1.ClearGrouping()
                                              refresh()
                                          End Sub
        Dim Clear_Filter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        Clear_Filter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Clear_Filter.Glyph = ImageCollection1.Images.Item("FilterClear.png")
        AddHandler Clear_Filter.ItemClick, Sub()
                                               ' An empty filter string removes every active column
                                               ' filter on the grid.
                                               GridView1.ActiveFilterString = ""
                                               refresh()
                                           End Sub
        Dim AddiitonalGroup As New RibbonPageGroup("Additional")
        AddiitonalGroup.ShowCaptionButton = False
        AddiitonalGroup.AllowTextClipping = False
        AddiitonalGroup.ItemLinks.AddRange(New BarItem() {Clear_Group, Clear_Sort, Clear_Filter})
        ' These check boxes start in step with the grid: fixed group rows off, footer shown and
        ' smooth scrolling on.
        Dim FixedGroupTop As New BarEditItem With {.EditValue = False, .EditWidth = 110}
        FixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId
        FixedGroupTop.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            ' The handler reads the new state from the editor
                                                            ' that raised the event, and the grid option follows
                                                            ' it.
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                            Else
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                            End If
                                                        End Sub
        Dim ShowFooter As New BarEditItem With {.EditValue = True, .EditWidth = 110}
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ShowFooter.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub
        Dim AllowPixelScrolling As New BarEditItem With {.EditValue = True, .EditWidth = 110}
        AllowPixelScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AllowPixelScrolling.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        AllowPixelScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler AllowPixelScrolling.Edit.EditValueChanged, Sub()
                                                                  If AllowPixelScrolling.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                                  End If
                                                              End Sub
        Dim ViewGroup As New RibbonPageGroup("View")
        ViewGroup.ShowCaptionButton = False
        ViewGroup.AllowTextClipping = False
        ViewGroup.ItemLinks.AddRange(New BarItem() {ShowFooter, FixedGroupTop, AllowPixelScrolling})
        ' The groups appear on the page in this order, whatever order they were built in.
        RPage.Groups.AddRange(New RibbonPageGroup() {ActionsGroupOutTrial, RefreshGroupOutTrial, GroupExportExcel, ViewGroup, AddiitonalGroup})
        ' The category is attached to the ribbon before its page is selected; SelectedPage is set
        ' last so the page is already part of the ribbon.
        Startup.RibbonControl1.PageCategories.Add(Cate)
        Startup.RibbonControl1.SelectedPage = RPage
    End Sub
    ''' <summary>
    ''' Writes the visible grid to an .xls file that the user picks, then offers to open it; nothing
    ''' happens when the grid has no rows or the dialog is cancelled.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOSALESMANITEMWISEREPORT"
                SaveFileDialog1.FileName = "EXPORTTOSALESMANITEMWISEREPORT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' Any answer other than Yes ends here; Yes hands the saved path to
                    ' Process.Start to open it.
                    If Windows.Forms.DialogResult.Yes <> MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) Then Exit Sub
                    Process.Start(SaveFileDialog1.FileName.ToString())
                End If
            End If
        Catch ex As Exception
            ' The log entry holds a heading, the exception message and only the part of the stack
            ' trace from its last letter c onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "EXPORT TO SALESMAN ITEM WISE REPORT" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid from the database using the company code and the two dates currently in the
    ''' editors; it runs on the calling thread and must be called from the UI thread because it
    ''' reads the editors.
    ''' </summary>
    Public Sub refresh()
        ' The connection string is rebuilt on every call from the application setting, with the
        ' XPO provider prefix put in front.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Query parameters are set by position: index 0 takes the company code, index 1 the start
        ' date from DateEdit1 and index 2 the end date from DateEdit2, so the query's parameter
        ' order must match. For example, after load both dates are today, so the grid shows only
        ' today's data.
        CType(SqlDataSource1.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = _CompanyCode
        CType(SqlDataSource1.Queries(0).Parameters(1), DevExpress.DataAccess.Sql.QueryParameter).Value = DateEdit1.DateTime
        CType(SqlDataSource1.Queries(0).Parameters(2), DevExpress.DataAccess.Sql.QueryParameter).Value = DateEdit2.DateTime
        ' Fill runs the query only after all three parameters are set; the grid bound to this
        ' source then shows the new rows.
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The delegate runs back on the UI thread through Invoke, so control access inside it
            ' is allowed. Exceptions thrown inside it are caught by the inner Try; this outer Try
            ' only covers starting the task.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' The dates are set before refresh runs, so the first
                                        ' query reads today for both ends of the range.
                                        DateEdit1.DateTime = Now.Date
                                        DateEdit2.DateTime = Now.Date
                                        CreateOwnPage(New String() {"SalesManItemWiseReport", "ctrSalesManItemWiseReport"}, Color.FromArgb(146, 200, 152), New String() {"Sale's Man Item Wise Report", "pagesforSalesManItemWiseReport"})
                                        refresh()
                                        ' StopAnimation runs on both the success path and the
                                        ' failure path, so a failed load does not leave it
                                        ' running.
                                        StopAnimation()
                                    Catch innerEx As Exception
                                        StopAnimation()
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT LOAD" & Environment.NewLine & innerEx.ToString() & innerEx.StackTrace.Substring(innerEx.StackTrace.LastIndexOf("c")))
                                    End Try

                                End Sub)
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search button: reruns the query with the dates now in the editors and logs any failure under
    ''' its own SEARCH heading, kept apart from load and export failures.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
