' Loads SqlDataSource1 with a query filtered by the company code and the contact chosen in
' CmdContact, and builds a ribbon page of commands that act on GridView1. On load, work is queued
' on a background task that hands it straight back to the UI thread: it fills the Business table,
' builds the ribbon page and then calls refresh. The ribbon commands print, preview, export to
' Excel, switch view options, or clear sorting, grouping and filtering. Refresh and each clear
' command end by calling refresh, so they re-run the query. Errors from load, search and export
' are appended to a log file in the Setting folder under the startup path.
Imports DevExpress.XtraGrid
Imports System.IO

Public Class CustomerProductMatrixMonthWIse

    ''' <summary>
    ''' Builds a ribbon category holding one page and adds it to Startup.RibbonControl1. Each array
    ''' argument holds a caption at index 0 and a control name at index 1, so each array needs at
    ''' least two elements. The name is what is matched when an earlier copy of the category is
    ''' looked for.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        ' The third argument makes the category visible as soon as it is added to the ribbon.
        Dim RibbonPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        RibbonPageCategory.AutoStretchPageHeaders = True
        RibbonPageCategory.Name = CategoryCaptionAndName(1)

        Dim mymainpage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        mymainpage.Name = PageCaptionAndName(1)

        ' Looks for a category already in the ribbon with the same name, so building the page
        ' again does not leave a duplicate category behind; the loop stops at the first match.
        For Each page As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If page.Name = RibbonPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(page)
                Startup.RibbonControl1.Pages.Remove(mymainpage)
                Exit For
            End If
        Next

        ' The page is attached to the category here, but the category itself only reaches the
        ' ribbon near the end of this method, after all groups are in place.
        RibbonPageCategory.Pages.Add(mymainpage)

        '--------------------------------------------Action----------------------------------------
        Dim BtnQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Ids come from the ribbon's bar manager, so each new item gets an id that is not already
        ' used by that manager.
        BtnQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Bitmap paths are relative, so they resolve against the process's current directory; a
        ' missing file makes the Bitmap constructor throw, and the error ends this method.
        BtnQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler BtnQuickPrint.ItemClick, AddressOf Me.BtnQuickPrint_ItemClick

        Dim Export57 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        Export57.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim BtnExportPDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        BtnExportPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BtnExportPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim BtnShowReport As New DevExpress.XtraBars.BarButtonItem

        BtnShowReport.Caption = "Report"
        BtnShowReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BtnShowReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With a drop-down style and ActAsDropDown off, clicking the main part of the button
        ' raises ItemClick instead of opening a menu.
        BtnShowReport.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        BtnShowReport.ActAsDropDown = False

        ' The handler sets a page header from the contact, then opens a print preview.
        AddHandler BtnShowReport.ItemClick, AddressOf Me.BtnShowReport_ItemClick

        '--------------------------------------------------------------------------------------------------------------
        Dim MnQuickPrint As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        '-------------------- ----------------------for print-------------------------
        Dim QuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler QuickPrint.ItemClick, AddressOf Me.QuickPrint_Clicked

        Dim ExportToPDF As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToPDF.Glyph = New Bitmap("Images\SaveHollow.png")

        '-----------------------------To PDF------------------------------------
        Dim PdfButton As New DevExpress.XtraBars.BarButtonItem
        PdfButton.Caption = "PDF"
        PdfButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PdfButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportToPDF.AddItems(New DevExpress.XtraBars.BarButtonItem() {PdfButton})
        '-------------------------------------------------------------------------

        MnQuickPrint.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrint})

        '-------------------------------------------------------------------------

        '---------------------------------------Coding to Add sub-items To Menu---
        Export57.AddItems(New DevExpress.XtraBars.BarButtonItem() {BtnExportPDF})
        '-------------------------------------------------------------------------

        '-------------Page Group------------------------------------

        Dim Action As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        ' Every group on this page hides its caption button and turns off text clipping, so
        ' captions show in full.
        Action.ShowCaptionButton = False

        Action.AllowTextClipping = False
        Action.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BtnShowReport})

        '-----------------------------------------------------------------------
        Dim BtnRefresh As New DevExpress.XtraBars.BarButtonItem()
        BtnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BtnRefresh.Caption = "Refresh"
        BtnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim Refresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        Refresh.ShowCaptionButton = False
        Refresh.AllowTextClipping = False
        Refresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BtnRefresh})

        ' Refresh_Clicked only calls refresh, which re-runs the query with the current company and
        ' contact.
        AddHandler BtnRefresh.ItemClick, AddressOf Me.Refresh_Clicked

        '-----------------------------Export To Excel-------------------------
        Dim ExportToExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        ExportToExcel.ShowCaptionButton = False
        ExportToExcel.AllowTextClipping = False
        '-----------------------------------------------------------------
        Dim ExToExcel As New DevExpress.XtraBars.BarButtonItem
        ExToExcel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExToExcel.Caption = "Export To Excel"
        ExToExcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        ' ExporttoItem takes no parameters; Visual Basic's relaxed delegate conversion still lets
        ' it handle ItemClick.
        AddHandler ExToExcel.ItemClick, AddressOf Me.ExporttoItem

        ExportToExcel.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ExToExcel})
        '----------------------------------------------------------------------

        Dim Additional4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")


        Additional4.ShowCaptionButton = False
        Additional4.AllowTextClipping = False
        '-------------------------------2--------
        Dim ClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyphs for this group come from ImageCollection1 by key, not from files on disk.
        ClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        AddHandler ClearSort.ItemClick, AddressOf Me.ClearSort_ItemClick
        '-----------------------
        Dim ClearGroup1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearGroup1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ClearGroup1.Glyph = ImageCollection1.Images("GroupItems.png")
        AddHandler ClearGroup1.ItemClick, AddressOf Me.ClearGroup1_ItemClick
        '--------------------------------
        Dim ClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        AddHandler ClearFilter.ItemClick, AddressOf Me.ClearFilter_ItemClick

        ' Links are added in this order, so Clear Group is shown before Clear Sort.
        Additional4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGroup1, ClearSort, ClearFilter})

        '-----------------------------------------------------------------------
        Dim View As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        View.ShowCaptionButton = False
        View.AllowTextClipping = False

        ' The check box value is held in the bar item's EditValue; it starts False and the editor
        ' is 110 pixels wide.
        Dim BtnFixedGroupTop As New DevExpress.XtraBars.BarEditItem With {
            .EditValue = CBool(False),
            .EditWidth = 110
        }
        BtnFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim BtnFixedGroupTopRepositoryCheckEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        BtnFixedGroupTopRepositoryCheckEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        BtnFixedGroupTopRepositoryCheckEdit.Caption = "Fixed Group Top"
        BtnFixedGroupTopRepositoryCheckEdit.AllowFocused = False
        BtnFixedGroupTop.Edit = BtnFixedGroupTopRepositoryCheckEdit
        ' A transparent back colour lets the check box blend with the ribbon.
        BtnFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent

        ' Starts unticked, as the grid starts with fixed groups off. The handler maps the editor's
        ' new value True to fixed groups on.
        AddHandler BtnFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                               ' Reads the value from the editor that raised the
                                                               ' event and converts it with CBool before setting
                                                               ' AllowFixedGroups.
                                                               If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub

        ' Starts ticked; the grid's footer is changed only when the user toggles this box.
        Dim BtnShowFooter As New DevExpress.XtraBars.BarEditItem With {
            .EditValue = CBool(True),
            .EditWidth = 110
        }
        BtnShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim BtnShowFooterRepositoryCheckEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        BtnShowFooterRepositoryCheckEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        BtnShowFooterRepositoryCheckEdit.Caption = "Show Footer"
        BtnShowFooterRepositoryCheckEdit.AllowFocused = False
        BtnShowFooter.Edit = BtnShowFooterRepositoryCheckEdit
        BtnShowFooter.Edit.Appearance.BackColor = Color.Transparent

        ' Reads the editor's new value: True turns the footer on.
        AddHandler BtnShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub

        ' Starts True, which under the mapping in its handler stands for pixel scrolling off.
        Dim BtnSmoothScrolling As New DevExpress.XtraBars.BarEditItem With {
            .EditValue = CBool(True),
            .EditWidth = 110
        }
        BtnSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim BtnSmoothScrollingRepositoryCheckEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        BtnSmoothScrollingRepositoryCheckEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        BtnSmoothScrollingRepositoryCheckEdit.Caption = "Smooth Scrolling"
        BtnSmoothScrollingRepositoryCheckEdit.AllowFocused = False
        BtnSmoothScrolling.Edit = BtnSmoothScrollingRepositoryCheckEdit
        BtnSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent

        ' Inverted mapping: a False EditValue turns pixel scrolling on.
        AddHandler BtnSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                 ' Unlike the two handlers above, this one reads
                                                                 ' EditValue from the captured bar item rather than
                                                                 ' from the event's sender, and it compares that
                                                                 ' value to False.
                                                                 If BtnSmoothScrolling.EditValue = False Then
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                 Else
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                 End If
                                                             End Sub

        ' Footer, fixed groups and smooth scrolling appear in this order in the View group.
        View.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BtnShowFooter, BtnFixedGroupTop, BtnSmoothScrolling})

        ' Groups appear on the page in array order: Action, Refresh, Export To Excel, View,
        ' Additional.
        mymainpage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Action, Refresh, ExportToExcel, View, Additional4})

        ' Adding the category last shows the page only after every group is in place; selecting it
        ' then brings it to the front.
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory)
        Startup.RibbonControl1.SelectedPage = mymainpage

    End Sub

    ''' <summary>
    ''' Exports only when the grid has rows; with none, nothing happens and no message is shown.
    ''' </summary>
    Private Sub ExporttoItem()
        '----------------------Start

        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToMonthlyTurnoverRpt"
                ' The default name ends with the day, month and four-digit year, then the hour in
                ' 12-hour form and the minute, joined by underscores with no separator between
                ' year and hour.
                SaveFileDialog1.FileName = "ExportToMonthlyTurnoverRpt" + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The export runs only for a non-empty file name returned by the dialog.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    'Opens the dialogbox to ask user to open
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = MsgBoxResult.Yes Then
                        ' Process.Start on a file path opens it with the program Windows
                        ' associates with that file type.
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If

                End If
            End If
        Catch ex As Exception
            'Log system Error And Error Message
            MessageBox.Show("Export could not be completed: " & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Logs the message and the part of the stack trace that starts at its last letter c.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Export To " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

        '----------------------Ends
    End Sub
    ''' <summary>
    ''' Re-runs the data source query: parameter 0 receives the company code and parameter 1 the
    ''' contact selected in CmdContact. Fill runs before returning, so callers see the new data once
    ''' this ends.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix names the database provider that the DevExpress data access layer
        ' needs, ahead of the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = CmdContact.EditValue
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Invoke runs the inner block on the UI thread while the task thread waits for it, so
            ' this Load handler returns first and the work follows right after. Exceptions inside
            ' the block are caught by its own Try, not by the outer one.
            Task.Run(Sub()
                         Invoke(New MethodInvoker(Sub()
                                                      Try
                                                      ' The Business table is filled before refresh runs,
                                                      ' and refresh reads CmdContact's value.
                                                      BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

                                                      ' The ribbon page is built before the first data
                                                      ' load, so its controls are present even if refresh
                                                      ' fails.
                                                      CreateOwnPage(New String() {"InventoryReport", "ctrInventoryReport"},
                                    Color.FromArgb(146, 200, 152),
                                    New String() {"Inventory Report", "pagesforInventoryReport"})

                                                      refresh()
                                                      ' On success the busy animation stops after the grid
                                                      ' has been filled.
                                                      GlobalModule.StopAnimation()
                                                      Catch ex As Exception
                                                          ' The animation is stopped on the error path too, so
                                                          ' a failed load does not leave it running.
                                                          GlobalModule.StopAnimation()
                                                          File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY REPORT LOAD" + Environment.NewLine + ex.ToString())
                                                      End Try
                                                  End Sub))
                     End Sub)
        Catch ex As Exception
            'Log system Error And Error Message
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY REPORT LOAD" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Search simply reloads with whatever contact is currently selected; failures are only
            ' logged, with no message to the user.
            refresh()
        Catch ex As Exception
            'Log system Error And Error Message
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY REPORT SEARCH" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub QuickPrint_Clicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Prints the grid straight away, with no preview step.
        GridView1.Print()
    End Sub

    Private Sub BtnShowReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The header is rebuilt from the contact's display text on each click, so the preview
        ' always names the current selection.
        GridView1.OptionsPrint.RtfPageHeader = "Contact :" & CmdContact.Text
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub BtnQuickPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub Refresh_Clicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub

    Private Sub ClearSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' After clearing the sort, refresh re-runs the query, so the grid reloads from the
        ' database.
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub ClearGroup1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Removes all grouping, then reloads the data through refresh.
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub ClearFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Setting an empty filter string removes every active column filter before the reload.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

End Class
