' Builds a ribbon category holding one page of commands for a stock consumption report grid, and
' wires its buttons and check boxes to GridView1 and to refresh. When the form loads, it sets both
' date pickers to today, builds that ribbon page, fills SqlDataSource1 and then stops the loading
' animation. refresh passes the company code and the two dates to the first query by position and
' refills the data source. The search button, the ribbon Refresh button and the clear sort, group
' and filter buttons all go through refresh. Errors are appended to a log file under the startup
' folder's Setting directory and are not shown to the user.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Public Class Inventory_StockConsumptionReport
    ''' <summary>
    ''' Each string array is read as index 0 for the caption and index 1 for the Name, so an array
    ''' with fewer than two elements throws IndexOutOfRangeException. Every item and group is built
    ''' first, and the category is added to the shared Startup.RibbonControl1 only at the very end.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        Dim pagecategory As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim page As RibbonPage = New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        ' Categories are matched by Name, so loading this form again replaces the earlier category
        ' with the same name instead of adding a second one. Exit For stops the loop after the
        ' first match, right after the collection has been changed.
        For Each existingCategory As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If existingCategory.Name = pagecategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                Startup.RibbonControl1.Pages.Remove(page)
                Exit For
            End If
        Next
        Startup.RibbonControl1.SelectedPage = page
        pagecategory.Pages.Add(page)
        ' Clicking the main part of this button opens GridView1's print preview.
        Dim report As BarButtonItem = New BarButtonItem() With {.Caption = "Report"}
        ' Every item takes a fresh id from the ribbon's shared Manager, so its id does not clash
        ' with items on other pages of the same ribbon.
        report.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' The image paths are relative, so they resolve against the current working directory. A
        ' missing image throws here, which ends this method before the category is added at the
        ' end.
        report.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
        report.ButtonStyle = BarButtonStyle.DropDown
        report.ActAsDropDown = False
        AddHandler report.ItemClick, Sub()
                                         GridView1.ShowPrintPreview()
                                     End Sub

        Dim popupMenu As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        ' Quick Print sends GridView1 straight to the printer, with no preview.
        Dim quickPrintButton As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        quickPrintButton.Id = Startup.RibbonControl1.Manager.GetNewItemId
        quickPrintButton.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        AddHandler quickPrintButton.ItemClick, Sub()
                                      GridView1.Print()
                                  End Sub

        Dim export_menu As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        export_menu.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")
        Dim export_PDF As BarButtonItem = New BarButtonItem() With {.Caption = "PDF"}
        export_PDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
        export_PDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]

        export_menu.AddItems(New BarItem() {export_PDF})
        popupMenu.ItemLinks.AddRange(New BarItem() {quickPrintButton})

        ' Each group is only filled here. The groups reach the page in one AddRange further down,
        ' and that call sets the order they appear in.
        Dim ribbonPageGroupRole As RibbonPageGroup = New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ribbonPageGroupRole.ItemLinks.AddRange(New BarItem() {report})



        Dim refreshItem As BarButtonItem = New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh"}
        refreshItem.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")

        Dim ribbonpagegroup54 As RibbonPageGroup = New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ribbonpagegroup54.ItemLinks.AddRange({refreshItem})
        ' Refresh reloads the grid using whatever dates are in the two date pickers at the moment
        ' of the click.
        AddHandler refreshItem.ItemClick, Sub()
                                              refresh()
                                          End Sub


        Dim ribbonPageGroupExcel As RibbonPageGroup = New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim export_excel As BarButtonItem = New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Export To Excel", .LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")}

        AddHandler export_excel.ItemClick, Sub() ExporttoItem()

        ribbonPageGroupExcel.ItemLinks.AddRange({export_excel})


        Dim btnsort As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnsort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' After the sort is cleared, the data is refilled for the current dates.
        AddHandler btnsort.ItemClick, Sub()
                                          GridView1.ClearSorting()
                                          refresh()

                                      End Sub


        Dim cleargroup As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        cleargroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler cleargroup.ItemClick, Sub()
                                             GridView1.ClearGrouping()
                                             refresh()
                                         End Sub

        Dim cleafilter As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        cleafilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler cleafilter.ItemClick, Sub()
                                             ' Setting the filter string to empty removes every
                                             ' active column filter.
                                             GridView1.ActiveFilterString = ""
                                             refresh()
                                         End Sub


        Dim ribbonpageGroup_Additional As RibbonPageGroup = New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ribbonpageGroup_Additional.ItemLinks.AddRange({cleargroup, btnsort, cleafilter})


        Dim ribbonpageGroup_view As RibbonPageGroup = New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}


        ' The check box starts unchecked, so AllowFixedGroups keeps the grid's own setting until
        ' the user toggles it. The transparent background lets the check box blend into the
        ' ribbon.
        Dim cbeFixedGroupTop = New BarEditItem() With {.EditValue = False, .EditWidth = 110}
        cbeFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId

        cbeFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}

        cbeFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent

        AddHandler cbeFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                               ' The new value is read from the editor that raised
                                                               ' the event and turned into the DefaultBoolean that
                                                               ' the grid option expects.
                                                               If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                               End If
                                                           End Sub

        ' Show Footer starts checked, matching a grid that shows its footer.
        Dim cbeShowFooter = New BarEditItem() With {.EditValue = True, .EditWidth = 110}
        cbeShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId

        cbeShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}

        cbeShowFooter.Edit.Appearance.BackColor = Color.Transparent

        AddHandler cbeShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub

        ' Smooth Scrolling starts checked.
        Dim cbeSmoothScroll = New BarEditItem() With {.EditValue = True, .EditWidth = 110}

        cbeSmoothScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId

        cbeSmoothScroll.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}

        cbeSmoothScroll.Edit.Appearance.BackColor = Color.Transparent

        AddHandler cbeSmoothScroll.Edit.EditValueChanged, Sub()
                                                              If cbeSmoothScroll.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                              End If
                                                          End Sub

        ribbonpageGroup_view.ItemLinks.AddRange({cbeShowFooter, cbeFixedGroupTop, cbeSmoothScroll})

        ' The groups appear in this order: Action, Refresh, Export To Excel, View, Additional.
        page.Groups.AddRange({ribbonPageGroupRole, ribbonpagegroup54, ribbonPageGroupExcel, ribbonpageGroup_view, ribbonpageGroup_Additional})
        ' The category is added only after the page is complete, so the ribbon never shows a
        ' half-built page.
        Startup.RibbonControl1.PageCategories.Add(pagecategory)

    End Sub

    ''' <summary>
    ''' Exports the grid's rows to an .xls file chosen by the user and can then open it. Nothing
    ''' happens when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then

                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOSTOCKCONSUMPTIONRPT"
                ' The default name is the fixed prefix, then day_month_year, then the hour and
                ' minute. The year digits run straight into the hour, and hh is a 12-hour clock,
                ' so a morning export and an afternoon export at the same clock time get the same
                ' name.
                SaveFileDialog1.FileName = "EXPORTTOSTOCKCONSUMPTIONRPT" + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the older binary XLS format, which matches the
                        ' dialog's *.xls filter.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' Any answer other than No opens the file. Process.Start, given a file path,
                    ' opens it with the program Windows associates with .xls files.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.No Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failure in the dialog, the export or the launch is logged here. AppendAllText
            ' creates log.txt but not the Setting folder, so that folder must already exist.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "EXPORT TO STOCK CONSUMPTION " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The connection string is rebuilt on every call by putting the XpoProvider=MSSqlServer prefix
    ''' in front of the stored setting. The query parameters are set by position: 0 is the company
    ''' code, 1 is DateEdit1 and 2 is DateEdit2, so the query must declare them in that order. There
    ''' is no Try here, so any failure, including one from Fill, reaches the caller's handler.
    ''' </summary>
    Sub refresh()
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
            SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
            SqlDataSource1.Fill()

    End Sub

    ''' <summary>
    ''' Handles MyBase.Load is what ties this to the form's Load event. The outer Catch only covers
    ''' starting the task itself.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run with Invoke moves this work back onto the UI thread, so it runs after Load
            ' returns. Exceptions thrown inside the lambda are logged inside the lambda, not in
            ' this Catch.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both pickers start at today's date with no time part, so
                                        ' the first refresh covers a single day.
                                        DateEdit1.DateTime = Now.Date
                                        DateEdit2.DateTime = Now.Date
                                        ' The category and page get fixed Names, which lets the
                                        ' Name check in CreateOwnPage find and replace them when
                                        ' the form is opened again.
                                        CreateOwnPage({"stockconsumptionReport", "ctrstockconsumptionReport"}, Color.FromArgb(146, 200, 152), {"Stock Consumption Report", "pagesforstockconsumptionReport"})
                                        refresh()
                                    Catch ex As Exception
                                        System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY STOCK CONSUMPTION REPORT LOAD" + Environment.NewLine + ex.ToString)
                                    Finally
                                        ' This is called only after refresh, so the loading animation
                                        ' stays up until the data is filled or loading fails.
                                        StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY STOCK CONSUMPTION REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button refills the grid for the current dates, then adds two conditional formats
    ''' on colClosingStock. Negative stock shows in red bold and positive stock in green bold. A
    ''' closing stock of exactly zero matches neither rule and keeps the default look.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
                Dim FormatRule1 As New DevExpress.XtraGrid.GridFormatRule()
                Dim FormatConditionRuleExpression1 As New DevExpress.XtraEditors.FormatConditionRuleExpression()
                FormatRule1.Column = colClosingStock
                FormatConditionRuleExpression1.PredefinedName = "Red Bold Text"
                FormatConditionRuleExpression1.Expression = "[ClosingStock] < 0"
                FormatRule1.Rule = FormatConditionRuleExpression1
                GridView1.FormatRules.Add(FormatRule1)
                Dim FormatRule11 As New DevExpress.XtraGrid.GridFormatRule()
                Dim FormatConditionRuleExpression11 As New DevExpress.XtraEditors.FormatConditionRuleExpression()
                FormatRule11.Column = colClosingStock
                FormatConditionRuleExpression11.PredefinedName = "Green Bold Text"
                FormatConditionRuleExpression11.Expression = "[ClosingStock] > 0"
                FormatRule11.Rule = FormatConditionRuleExpression11
                GridView1.FormatRules.Add(FormatRule11)
            Catch ex As Exception
                ' Failures during the fill or while adding the rules end up here and are logged
                ' under their own heading.
                System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "INVENTORY STOCK CONSUMPTION REPORT SEARCH" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

    End Sub
End Class
