' Builds a day-end processing report screen. It loads rows for a company, a date range and a
' counter into a grid, and adds its own contextual ribbon category to the startup form. That
' category holds print, PDF and Excel export, refresh, view toggles and clear buttons. On load,
' the work is passed to the UI thread, both date pickers are set to today, the ribbon page is
' built, and then the report query and the counter list are filled. Each refresh rebuilds the
' connection string and pushes the current editor values into the query parameters before filling,
' so the grid reflects what the filter controls show at that moment.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

''' <summary>
''' The form reads _CompanyCode during load for both queries, so it needs its value before the form
''' is shown.
''' </summary>
Public Class DayEndProcessReport

    ''' <summary>
    ''' Each array holds the caption at index 0 and the Name at index 1; the category Name is the
    ''' key used to find and replace an earlier copy. The method calls HideAllHeader first, then
    ''' removes any matching category, builds one page with five groups, and attaches the category
    ''' to the ribbon as the last step.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        Call HideAllHeader()
        Dim PageCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With
        {
          .AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)
        }
        Dim PageForReport As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        Dim OldCategory As RibbonPageCategory = Nothing
        ' Scans every category on the ribbon and keeps the last one whose Name matches, so
        ' reopening the report replaces its old category instead of adding a second one.
        For Each Phase As RibbonPageCategory In My.Forms.Startup.RibbonControl1.TotalPageCategory.Collection
            If Phase.Name = PageCategory.Name Then
                OldCategory = Phase
            End If
        Next
        If OldCategory IsNot Nothing Then
            My.Forms.Startup.RibbonControl1.PageCategories.Remove(OldCategory)
        End If

        ' The page is selected here, before it joins a category; the category joins the ribbon
        ' only at the end of the method.
        My.Forms.Startup.RibbonControl1.SelectedPage = PageForReport
        PageCategory.Pages.Add(PageForReport)

        ' Item ids come from the ribbon's bar manager so they do not collide with existing items.
        ' Clicking the button body opens a print preview, while its arrow opens the popup holding
        ' Quick Print and Export To, because ActAsDropDown is False.
        Dim BonusCreateReport As New BarButtonItem() With
        {
             .Caption = "Report",
             .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId,
             .LargeGlyph = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "Images\CreateReportInDesignView.png")),
             .ButtonStyle = BarButtonStyle.DropDown, .ActAsDropDown = False
         }
        AddHandler BonusCreateReport.ItemClick, AddressOf BonusCreateReport_OnClick

        ' The popup is bound to the same bar manager as its items, so all of them share one id
        ' space.
        Dim BonusQuickPrintPage As New PopupMenu(My.Forms.Startup.RibbonControl1.Manager)
        Dim BonusQuickPrint As New BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Quick Print") With
         {
            .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId,
             .Glyph = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "Images\PrintListRange (2).png"))
         }
        AddHandler BonusQuickPrint.ItemClick, AddressOf BonusQuickPrint_OnClick
        Dim BonusExportOption As BarSubItem
        Dim BonusExportFinalOption As BarButtonItem
        BonusExportOption = New BarSubItem(My.Forms.Startup.RibbonControl1.Manager, "Export To") With
        {.Glyph = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "Images\SaveHollow.png"))}
        BonusExportFinalOption = New BarButtonItem With
         {
              .Caption = "PDF",
              .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId,
               .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
          }
        ' PDF is the only entry in the Export To submenu.
        BonusExportOption.AddItems(New BarButtonItem() {BonusExportFinalOption})
        AddHandler BonusExportFinalOption.ItemClick, AddressOf BonusExportPdf_OnClick
        BonusQuickPrintPage.ItemLinks.AddRange(New BarItem() {BonusQuickPrint, BonusExportOption})
        ' Links the popup to the Report button's drop-down arrow.
        BonusCreateReport.DropDownControl = BonusQuickPrintPage

        'popup menu link with bar button item 
        'page adding
        Dim Group1 As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Group1.ItemLinks.AddRange(New BarButtonItem() {BonusCreateReport})

        Dim BonusRefresh As New BarButtonItem With
         {
            .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Refresh",
            .LargeGlyph = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "Images\RefreshMeetingDetails.png"))
         }
        Dim group4 As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        group4.ItemLinks.AddRange(New BarButtonItem() {BonusRefresh})
        AddHandler BonusRefresh.ItemClick, AddressOf BonusRefresh_OnClick

        Dim group5 As New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim BonusExcel As New BarButtonItem With
        {
            .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId,
           .Caption = "Export To Excel",
           .LargeGlyph = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "Images\ExportExcel.png"))
        }
        AddHandler BonusExcel.ItemClick, AddressOf BonusExcel_OnClick
        group5.ItemLinks.AddRange(New BarButtonItem() {BonusExcel})

        ' The three clear buttons take their glyphs from ImageCollection1 by key, unlike the
        ' file-loaded large glyphs above.
        Dim bonusClearSort As New BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Sort") With
         {
            .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png"),
            .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
          }
        AddHandler bonusClearSort.ItemClick, AddressOf BonusClearSort_ItemClick

        Dim bonusClearGroup As New BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Group") With
        {
         .Glyph = ImageCollection1.Images("GroupItems.png"),
         .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
       }
        AddHandler bonusClearGroup.ItemClick, AddressOf BonusClearGroup_ItemClick

        Dim bonusClearFilter As New BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Filter") With
          {
            .Glyph = ImageCollection1.Images("FilterClear.png"),
            .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
          }
        AddHandler bonusClearFilter.ItemClick, AddressOf BonusClearFilter_ItemClick

        Dim group6 As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        group6.ItemLinks.AddRange(New BarButtonItem() {bonusClearGroup, bonusClearSort, bonusClearFilter})

        'For own page1
        Dim bonusGroupPanelData1 As New BarEditItem With
             {
             .EditValue = False,
             .EditWidth = 110,
             .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
             }
        ' Each check item gets its own RepositoryItemCheckEdit. The first two handlers read the
        ' new state from the editor passed as sender.
        bonusGroupPanelData1.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        bonusGroupPanelData1.Edit.Appearance.BackColor = Color.Transparent
        ' Starts unticked, as the grid starts with fixed groups off. The handler maps the editor's
        ' new value True to fixed groups on.
        AddHandler bonusGroupPanelData1.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                   Else
                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                   End If
                                                               End Sub

        ' Starts ticked. Ticking shows the grid footer and unticking hides it.
        Dim bonusFooter1 As New BarEditItem With
             {
             .EditValue = True,
             .EditWidth = 110,
             .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
             }
        bonusFooter1.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        bonusFooter1.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bonusFooter1.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                               GridView1.OptionsView.ShowFooter = True
                                                           Else
                                                               GridView1.OptionsView.ShowFooter = False
                                                           End If
                                                       End Sub

        Dim bonusVerticalLine1 As New BarEditItem With
            {
                .EditValue = True,
                .EditWidth = 110,
                .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId
            }
        bonusVerticalLine1.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        bonusVerticalLine1.Edit.Appearance.BackColor = Color.Transparent
        ' This handler reads the bar item's EditValue rather than the sender's editor. False turns
        ' pixel scrolling on, and True turns it off.
        AddHandler bonusVerticalLine1.Edit.EditValueChanged, Sub()
                                                                 If bonusVerticalLine1.EditValue = False Then
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                 Else
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                 End If
                                                             End Sub
        ' The View group shows the toggles in this order: footer, fixed group, smooth scrolling.
        Dim ViewGroup1 As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ViewGroup1.ItemLinks.AddRange(New BarItem() {bonusFooter1, bonusGroupPanelData1, bonusVerticalLine1})

        'page adding
        PageForReport.Groups.AddRange(New RibbonPageGroup() {Group1, group4, group5, ViewGroup1, group6})
        ' The category goes onto the ribbon only after all five groups are filled. The groups
        ' appear on screen in the order Action, Refresh, Export To Excel, View, Additional.
        My.Forms.Startup.RibbonControl1.PageCategories.Add(PageCategory)
    End Sub
    ''' <summary>
    ''' Previews the grid as it is currently displayed, including any active sort, grouping and
    ''' filter.
    ''' </summary>
    Private Sub BonusCreateReport_OnClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    ''' <summary>
    ''' Sends the grid to print without opening a preview.
    ''' </summary>
    Private Sub BonusQuickPrint_OnClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub BonusExportPdf_OnClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs)
        SaveFileDialog1.Filter = "PDF File|*.pdf"
        ' The suggested name is a fixed tag followed by the local time with no separator between
        ' year and hour. Because hh is a 12-hour value with no AM/PM marker, 14:07 and 02:07 both
        ' produce 02_07.
        SaveFileDialog1.FileName = "EXPORTTODAYENDPROCESSRPT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
        ' Exports only when the dialog is confirmed and the chosen path is not empty.
        If SaveFileDialog1.ShowDialog = DialogResult.OK AndAlso SaveFileDialog1.FileName.Length > 0 Then
            GridView1.ExportToPdf(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub BonusRefresh_OnClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs)
        ' Reloads the data using the current company, dates and counter.
        refresh()
    End Sub
    Private Sub BonusExcel_OnClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs)
        ExporttoItem()
    End Sub
    ''' <summary>
    ''' Clearing sort, grouping or filter also reloads the data from the database with the current
    ''' editor values.
    ''' </summary>
    Private Sub BonusClearSort_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub BonusClearGroup_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub BonusClearFilter_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        ' An empty filter string removes the grid's active filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    ''' <summary>
    ''' Does nothing when the grid has no rows. Otherwise it writes an .xls file and then offers to
    ''' open the saved file with its associated program through Process.Start. Any exception is
    ''' appended to the log and is not shown to the user.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If (GridView1.RowCount > 0) Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTODAYENDPROCESSRPT"
                SaveFileDialog1.FileName = "EXPORTTODAYENDPROCESSRPT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' AppendAllText creates log.txt when it is absent, but the Setting folder under the
            ' startup path must already exist.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "EXPORT TO DAY END PROCESS " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Sub refresh()
        ' The XPO provider tag is put in front of the stored connection setting on every call, so
        ' a changed setting takes effect on the next refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are bound by position: 0 is the company code, 1 the from-date, 2 the to-date
        ' and 3 the counter. This order must match the parameter order of the data source's first
        ' query.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' The counter is passed as the combo's display text, not its EditValue.
        SqlDataSource1.Queries(0).Parameters(3).Value = CmbCounter.Text.ToString
        SqlDataSource1.Fill()
    End Sub

    Sub FillCounter()
        ' Builds the connection string the same way as refresh and binds only the company code, as
        ' the first parameter of the second data source's first query.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run hands everything straight back to the UI thread through Invoke, because the
            ' controls and the ribbon must be touched on the thread that created them. The Load
            ' handler itself returns without waiting for this work.
            Task.Run(Sub()
                         Me.Invoke(Sub()
                                       Try
                                           ' Both dates default to today, so the first load covers
                                           ' a single day.
                                           DateEdit1.DateTime = Now.Date
                                           DateEdit2.DateTime = Now.Date

                                           ' The category Name given here is the key CreateOwnPage
                                           ' matches when it replaces an existing category.
                                           CreateOwnPage({"DayEndProcessReport", "ctrDayEndProcessReport"},
                                                         Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(152, Byte), Integer)),
                                                         {"Day End Process Report", "pagesforDayEndProcessReport"})

                                           ' refresh runs before FillCounter, so the first query
                                           ' receives whatever text CmbCounter holds before its
                                           ' list is loaded.
                                           refresh()
                                           FillCounter()
                                       Catch loadEx As Exception
                                           System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " DAY END PROCESS REPORT LOAD" & Environment.NewLine & loadEx.ToString())
                                           MessageBox.Show(loadEx.Message, "Day End Process Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                       Finally
                                           ' StopAnimation runs in Finally, so it is called
                                           ' whether setup succeeds or fails.
                                           StopAnimation()
                                       End Try
                                   End Sub)
                     End Sub)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " DAY END PROCESS REPORT LOAD" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search reloads the data and then appends two expression rules on colDiff_Amount. For
    ''' example, a difference of -12.5 shows in red bold, 3 shows in green bold, and 0 matches
    ''' neither rule.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
            Dim PredefFormat As New GridFormatRule()
            Dim negativeRule As New FormatConditionRuleExpression()
            PredefFormat.Column = colDiff_Amount
            negativeRule.PredefinedName = "Red Bold Text"
            negativeRule.Expression = "[Diff_Amount] < 0"
            PredefFormat.Rule = negativeRule
            GridView1.FormatRules.Add(PredefFormat)

            Dim PredefFormat2 As New GridFormatRule()
            Dim positiveRule As New FormatConditionRuleExpression()
            PredefFormat2.Column = colDiff_Amount
            positiveRule.PredefinedName = "Green Bold Text"
            positiveRule.Expression = "[Diff_Amount] > 0 "
            PredefFormat2.Rule = positiveRule
            GridView1.FormatRules.Add(PredefFormat2)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " DAY END PROCESS REPORT SEARCH" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Resets both dates to today and clears the counter by text and by an EditValue of -1, then
    ''' reloads. The query receives whatever text the combo shows after these two assignments.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            DateEdit1.DateTime = Now.Date
            DateEdit2.DateTime = Now.Date

            CmbCounter.Text = ""
            CmbCounter.EditValue = -1
            refresh()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " DAY END PROCESS REPORT CLEAR" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
