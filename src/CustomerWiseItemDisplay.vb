' Builds a ribbon page of report commands for a grid of customer item rows, and loads those rows
' from SQL Server by company, contact and year. On load the form sets the year editor to the
' current year, fills the business table, builds the ribbon page and then runs refresh. The Search
' button, the ribbon Refresh button and the clear-sort, clear-group and clear-filter buttons all
' run refresh again. refresh is the one place that binds the three query parameters, so every
' reload reads the contact and year editors as they are at that moment. Errors are shown in a
' message box and appended to a log file in the Setting folder under the startup path.
Imports System.Configuration
Imports System.IO
Imports System.Linq
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository

Public Class CustomerWiseItemDisplay
    ''' <summary>
    ''' Builds a contextual ribbon category that holds one page, fills the page with five groups of
    ''' commands wired to GridView1 and this form, and adds the category to the shared ribbon on
    ''' Startup. Each array gives the caption at index 0 and the Name at index 1, so both arrays
    ''' need at least two elements.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()
        Dim category As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)

        category.AutoStretchPageHeaders = True
        category.Name = CategoryCaptionAndName(1)

        Dim page As RibbonPage = New RibbonPage(PageCaptionAndName(0))
        page.Name = PageCaptionAndName(1)


        ' ToList copies the categories first, so removing one inside the loop does not change the
        ' collection being walked. Removing every category with the same Name means that opening
        ' the form again replaces its category instead of adding a second one.
        For Each item As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection.Cast(Of RibbonPageCategory)().ToList() '//here iam checking for category 
            If item.Name = category.Name Then  '//Same Name
                Startup.RibbonControl1.PageCategories.Remove(item)
            End If

        Next
        Startup.RibbonControl1.SelectedPage = page
        category.Pages.Add(page)

        ' Each item takes a new Id from the ribbon's shared manager, because all the items are
        ' created against that one manager.
        Dim btndirect As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btndirect.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btndirect.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btndirect.ItemClick, Sub()
                                            GridView1.Print()
                                        End Sub

        Dim exportto As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportto.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim export As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        export.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        export.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim btnreport As BarButtonItem = New BarButtonItem With {.Caption = "Report"}
        btnreport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnreport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        btnreport.ButtonStyle = BarButtonStyle.DropDown
        btnreport.ActAsDropDown = False
        AddHandler btnreport.ItemClick, Sub()
                                            ' The header is rebuilt on every click, so the preview
                                            ' shows the contact and year now in the editors, even
                                            ' if they were changed after the grid was last filled.
                                            GridView1.OptionsPrint.RtfPageHeader = "Contact : " + CmdContact.Text + "  Year : " + DateEdit1.Text
                                            GridView1.ShowPrintPreview()
                                        End Sub

        Dim Printpopup As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnpopupdirectprint As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnpopupdirectprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnpopupdirectprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnpopupdirectprint.ItemClick, Sub()
                                                      GridView1.Print()
                                                  End Sub

        Dim popupexportto As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        popupexportto.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim popupexport As BarButtonItem = New BarButtonItem With {.Caption = "PDF"}
        popupexport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        popupexport.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        popupexportto.AddItems(New BarButtonItem() {popupexport})
        Printpopup.ItemLinks.AddRange(New BarItem() {btnpopupdirectprint})
        exportto.AddItems(New BarButtonItem() {export})

        Dim pgGrp_Action As RibbonPageGroup = New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgGrp_Action.ItemLinks.AddRange(New BarItem() {btnreport})

        Dim btnRefresh As New BarButtonItem() With {.Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pgGrp_Refresh As RibbonPageGroup = New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgGrp_Refresh.ItemLinks.AddRange(New BarItem() {btnRefresh})

        AddHandler btnRefresh.ItemClick, Sub()
                                             refresh()
                                         End Sub

        Dim pgGrp_ExpotoExcel As RibbonPageGroup = New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim btnExportExcel As New BarButtonItem() With {.Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        btnExportExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' ExporttoItem takes no parameters; VB's relaxed delegate conversion still lets it handle
        ' ItemClick.
        AddHandler btnExportExcel.ItemClick, AddressOf ExporttoItem
        pgGrp_ExpotoExcel.ItemLinks.AddRange(New BarItem() {btnExportExcel})


        Dim btnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim btnResetLayout As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        btnResetLayout.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim btnClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        btnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pgGrp_Additional As RibbonPageGroup = New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgGrp_Additional.ItemLinks.AddRange(New BarItem() {btnResetLayout, btnClearSort, btnClearFilter})

        ' Each clear button changes only the view and then runs refresh, which queries the
        ' database again with the current contact and year.
        AddHandler btnClearSort.ItemClick, Sub()
                                               GridView1.ClearSorting()
                                               refresh()
                                           End Sub
        AddHandler btnResetLayout.ItemClick, Sub()
                                                 GridView1.ClearGrouping()
                                                 refresh()
                                             End Sub
        AddHandler btnClearFilter.ItemClick, Sub()
                                                 GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub

        Dim btnShowFixedGroup As BarEditItem = New BarEditItem With {.EditValue = False, .EditWidth = 110}
        btnShowFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnShowFixedGroup.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        btnShowFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btnShowFixedGroup.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                ' Starts unticked, as the grid starts with fixed
                                                                ' groups off; the editor's new value True turns
                                                                ' them on.
                                                                If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub

        ' Starts checked, as the designer starts the grid with its footer shown. The handler
        ' below maps the editor's new value True to shown.
        Dim btnshowFooter As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110}
        btnshowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnshowFooter.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        btnshowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btnshowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub


        Dim btnSmoothScroll As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110}
        btnSmoothScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnSmoothScroll.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        btnSmoothScroll.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btnSmoothScroll.Edit.EditValueChanged, Sub()
                                                              If btnSmoothScroll.EditValue = False Then

                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                              End If
                                                          End Sub

        Dim pgGrp_View As RibbonPageGroup = New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgGrp_View.ItemLinks.AddRange(New BarItem() {btnshowFooter, btnShowFixedGroup, btnSmoothScroll})


        ' Groups show left to right in this order. The category is added only here, after any old
        ' one with the same name is gone, so the page is complete before it joins the ribbon.
        page.Groups.AddRange(New RibbonPageGroup() {pgGrp_Action, pgGrp_Refresh, pgGrp_ExpotoExcel, pgGrp_View, pgGrp_Additional})
        Startup.RibbonControl1.PageCategories.Add(category)

    End Sub

    ''' <summary>
    ''' Exports the grid to an .xls file the user picks and offers to open it. When the grid has no
    ''' rows nothing happens and no message is shown.
    ''' </summary>
    Private Sub ExporttoItem()
        Try


            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToCustoreItemWiseRpt"
                ' The stamp puts the year and the 12-hour hour side by side with no separator, and
                ' has no AM/PM, so 02:30 and 14:30 on the same day give the same default name,
                ' ending in "_02_30".
                SaveFileDialog1.FileName = "ExportToCustoreItemWiseRpt" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")

                ' Only an OK result goes on to export; cancelling the dialog ends the method with
                ' nothing written.
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If

                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in whichever program
                        ' Windows links to .xls.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any error from the dialog, the export or the opening of the file lands here, is
            ' shown to the user and is appended to the log.
            MessageBox.Show("Export failed: " & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Binds the query parameters and runs the grid's query. It is called on load, by Search, by
    ''' the Refresh button and after each clear-sort, clear-group or clear-filter click.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider=MSSqlServer prefix tells the DevExpress SQL data source which provider
        ' to use. The rest of the string comes from the application settings and is set again on
        ' every call.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position: 0 is the company code, 1 the contact's EditValue and 2
        ' the year as the editor's text. Their order must match the query's parameter list, or the
        ' values go to the wrong parameters.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = CmdContact.EditValue
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit1.Text
        ' Fill runs the query on the calling thread, so from load and from the buttons it runs on
        ' the UI thread.
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' The work is handed to Task.Run but immediately marshalled back with Invoke, so every step
    ''' runs on the UI thread. Exceptions raised inside the invoked block are handled there, not
    ''' in this Try.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                    ' The year is set first, as a four-digit string, because
                                    ' refresh below reads DateEdit1.Text for the year parameter.
                                    DateEdit1.Text = DateTime.Now.ToString("yyyy")
                                    BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
                                    ' The ribbon page is built before the first query, so its
                                    ' buttons are in place even if refresh throws.
                                    CreateOwnPage(New String() {"Item Wise Report", "ctrITemWiseReport"}, Color.FromArgb(146, 200, 152), New String() {"Customer Item Wise Report", "pagesforItemWiseReport"})
                                    refresh()
                                    ' StopAnimation is called on both the success path and the
                                    ' error path, so the animation stops either way.
                                    StopAnimation()
                                    Catch loadEx As Exception
                                        StopAnimation()
                                        ' The message is shown first, then the full exception
                                        ' text, with its stack trace, is appended to the log.
                                        MessageBox.Show("The report could not be loaded: " & loadEx.Message, "Customer Item Wise Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "CUSTOMERWISEITEMDISPLAY REPORT LOAD" & Environment.NewLine & loadEx.ToString)
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "CUSTOMERWISEITEMDISPLAY REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search runs refresh with the contact and year now in the editors. A failed query is caught
    ''' here, shown to the user and logged, instead of going unhandled.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            refresh()
        Catch ex As Exception
            MessageBox.Show("The search failed; the rows shown may be out of date. " & ex.Message, "Customer Item Wise Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "CUSTOMERWISEITEMDISPLAY REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
