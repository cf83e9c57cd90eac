''' <summary>
''' Shows a gift ledger report in two DevExpress grids and a chart, with a ribbon page of its own.
''' On load it builds a ribbon category and page whose buttons preview, export to Excel, reload data
''' and switch grid view options. It then loads SqlDataSource1 by company code and SqlDataSource2 by
''' a value read from the focused row of AdvBandedGridView2. When focus moves in AdvBandedGridView2,
''' SqlDataSource2 reloads for the new row and the chart is redrawn as two points, credit and debit,
''' taken from the summaries of colCredit and colDebit. Every reload sets the shared settings
''' connection string again, with the XPO provider key in front, before filling.
''' </summary>
Public Class FrmGiftLedgerReport

    ''' <summary>
    ''' Reloads both data sources. The ribbon Refresh button and the three Clear buttons call it
    ''' after changing the grid.
    ''' </summary>
    Public Sub refresh()

        ' The prefix tells the DevExpress data source which provider to use. The rest comes from
        ' application settings and is set again on every call.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        ' SqlDataSource2 fills first, so its parameter comes from the row focused before
        ' SqlDataSource1 reloads.
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()

        ' SqlDataSource1 is filtered only by the company code held in _CompanyCode.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub

    ''' <summary>
    ''' Builds the ribbon category and page for this form in Startup.RibbonControl1. Element 0 of
    ''' each array is the caption and element 1 is the Name. For example, Load passes
    ''' {"GiftLedgerRpt", "ldgGiftLedgerRpt"} for the category and {"Gift Ledger Report",
    ''' "Giftpage"} for the page.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()

        'Start Delete  and Create New  Category1
        Dim Category As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim Page As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        ' Any category already in the ribbon with the same Name is removed before the new one is
        ' added, so opening the form again leaves one category rather than two.
        For Each pgc As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If pgc.Name = Category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pgc)
                Startup.RibbonControl1.Pages.Remove(Page)
                Exit For
            End If
        Next
        ' The page goes into its category here, but the category joins the ribbon only at the end,
        ' after every group is filled.
        Category.Pages.Add(Page)
        'End Delete  and Create New  Category1

        Dim BtnQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")}
        AddHandler BtnQuickPrint.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                GridView1.Print()
                                            End Sub
        Dim BtnExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")}
        Dim BtnPdf As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
        ' Check-style button whose click opens the grid's print preview. It is the only item in
        ' the Action group.
        Dim BtnReport As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Report", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png"), .ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check, .ActAsDropDown = False}
        AddHandler BtnReport.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                            GridView1.ShowPrintPreview()
                                        End Sub

        Dim PopupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim BtnQuickPrintPp As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")}
        AddHandler BtnQuickPrintPp.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                  GridView1.Print()
                                              End Sub
        Dim BtnExportpp As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")}
        Dim BtnPdfpp As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}

        BtnExportpp.AddItems({BtnPdfpp})
        PopupMenu1.ItemLinks.AddRange({BtnQuickPrintPp})
        BtnExport.AddItems({BtnPdf})
        Dim ActionGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ActionGroup.ItemLinks.AddRange({BtnReport})

        '     Start Create Refresh And Filter button

        Dim BtnReload2 As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")}
        ' Holds a single Refresh button that reruns refresh().
        Dim RefreshFilterGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RefreshFilterGroup.ItemLinks.AddRange({BtnReload2})
        AddHandler BtnReload2.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                             refresh()
                                         End Sub
        'End

        Dim PageGroupExportToExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim BtnExportToExcel As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Export To Excel", .LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")}
        ' Clicks go to ExporttoItem, which asks for a file name and writes GridView1 as .xls.
        AddHandler BtnExportToExcel.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                   ExporttoItem()
                                               End Sub

        PageGroupExportToExcel.ItemLinks.AddRange({BtnExportToExcel})

        ' Add Clear Sort Group Filter button

        ' Start Add Button in ribbon 
        Dim BtnClearSorting As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        With BtnClearSorting
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            ' Clearing the sort is followed by a full reload of both data sources.
            AddHandler .ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                       GridView1.ClearSorting()
                                       refresh()
                                   End Sub
        End With
        Dim BtnClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        With BtnClearGroup
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            AddHandler .ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                       GridView1.ClearGrouping()
                                       refresh()
                                   End Sub
        End With

        Dim BtnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        With BtnClearFilter
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            AddHandler .ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                       ' An empty filter string removes every filter on GridView1
                                       ' before the reload.
                                       GridView1.ActiveFilterString = ""
                                       refresh()
                                   End Sub
        End With

        Dim Group2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Group2.ItemLinks.AddRange({BtnClearGroup, BtnClearSorting,
                                   BtnClearFilter})

        ' End Add Clear Sort Group Filter button

        'Adding Ribbon Editor
        Dim BtnFixedGroupTop As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        ' Each bar item takes a fresh Id from the ribbon's manager so it does not clash with items
        ' other forms add.
        BtnFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BtnFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        With BtnFixedGroupTop
            With .Edit
                .Appearance.BackColor = Color.Transparent
            End With
            AddHandler .Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' The editor's new value True switches fixed
                                                   ' groups on. It starts ticked, as GridMajorProperty
                                                   ' turns them on in Load.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub
        End With

        ' Starts unticked. The footer is switched only when the box changes, so until then
        ' GridView1 keeps whatever footer setting it already has.
        Dim BtnShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
        BtnShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BtnShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        With BtnShowFooter
            With .Edit
                .Appearance.BackColor = Color.Transparent
            End With
            AddHandler .Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                   ' The editor's Boolean value maps straight onto
                                                   ' ShowFooter: ticked shows the footer, unticked
                                                   ' hides it.
                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                       GridView1.OptionsView.ShowFooter = True
                                                   Else
                                                       GridView1.OptionsView.ShowFooter = False
                                                   End If
                                               End Sub
        End With
        ' Starts ticked. Its handler sets AllowPixelScrolling on GridView1 from the bar item's own
        ' EditValue.
        Dim BtnSmoothscrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        BtnSmoothscrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BtnSmoothscrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        With BtnSmoothscrolling
            With .Edit
                .Appearance.BackColor = Color.Transparent
            End With
            AddHandler .Edit.EditValueChanged, Sub()
                                                   If BtnSmoothscrolling.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub
        End With
        Dim PageGroupView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        PageGroupView.ItemLinks.AddRange({BtnShowFooter, BtnFixedGroupTop, BtnSmoothscrolling})

        ' Groups appear on the page in this order: Action, Refresh, Export To Excel, View,
        ' Additional.
        Page.Groups.AddRange({ActionGroup, RefreshFilterGroup, PageGroupExportToExcel, PageGroupView, Group2})
        Startup.RibbonControl1.PageCategories.Add(Category)
        ' Selecting the new page brings this form's tools to the front as soon as the form loads.
        Startup.RibbonControl1.SelectedPage = Page
    End Sub

    ''' <summary>
    ''' Exports GridView1 to an Excel .xls file the user picks, then offers to open it. Any
    ''' exception goes to a log file instead of reaching the user.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            ' With no rows in the grid, nothing happens and no dialog is shown.
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToGiftLedgerRpt"
                ' The default name adds the current time as day_month_year then hour_minute on a
                ' 12-hour clock, with no separator between the year and the hour.
                SaveFileDialog1.FileName = "ExportToGiftLedgerRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' The open prompt comes only after the user pressed OK in the save dialog, and
                    ' Process.Start opens the file with its associated program.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Appends the message and the tail of the stack trace to log.txt under the Setting
            ' folder beside the executable.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Export To  ExportToGiftLedgerRpt" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' The ribbon page is built before the grid setup and the first data load. SqlDataSource1 fills
    ''' before SqlDataSource2 here, the reverse of refresh().
    ''' </summary>
    Private Sub frmBusiness_Balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateOwnPage({"GiftLedgerRpt", "ldgGiftLedgerRpt"}, Drawing.Color.FromArgb(196, 101, 199), {"Gift Ledger Report", "Giftpage"})

        ' GridMajorProperty switches fixed groups on, which matches the Fixed Group Top box that
        ' starts ticked.
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        ' Columns used for grouping are hidden from the row area.
        GridView1.OptionsView.ShowGroupedColumns = False


        StopAnimation()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

        ' The parameter is read from AdvBandedGridView2 after SqlDataSource1 has filled.
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()

    End Sub

    ''' <summary>
    ''' Returns the value of the first summary item on the given column, as an untyped Object. A
    ''' column with no summary makes Summary(0) throw, which the chart code below catches.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    ''' <summary>
    ''' Reloads the detail source for the newly focused row, then rebuilds the chart. Each step has
    ''' its own empty Catch, so a failed fill still lets the chart run and errors are never shown.
    ''' </summary>
    Private Sub AdvBandedGridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles AdvBandedGridView2.FocusedRowChanged
        Try
            ' The connection string is set again here, as on every reload.
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
            SqlDataSource2.Fill()
        Catch ex As Exception

        End Try
        Try
            ' The chart is cleared first. If GetTotal fails for Debit, only the Credit point is
            ' left, and if it fails for Credit, the chart stays empty.
            ChartControl1.Series(0).Points.Clear()
            ' The summary totals are read after the fill above, and point order decides the order
            ' of the chart's points: Credit, then Debit.
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Credit", GetTotal(colCredit)))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Debit", GetTotal(colDebit)))

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Draws BandedGridColumn1 cells as an unsigned amount with a Debit or Credit word in place of
    ''' the default text.
    ''' </summary>
    Private Sub AdvBandedGridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView2.CustomDrawCell
        Try
            If e.Column Is Me.BandedGridColumn1 Then
                Dim rect As Rectangle = e.Bounds
                ' The text is drawn 5 pixels higher and 5 pixels further right than the cell's own
                ' bounds.
                rect.Y -= 5
                rect.X += 5
                ' The sign picks the word and the minus sign is stripped. "-1200" draws as "1200
                ' Debit", while "300" and "0" draw as "300 Credit" and "0 Credit".
                e.Appearance.DrawString(e.Cache, IIf(e.DisplayText < 0, e.DisplayText.ToString.Replace("-", "") & " Debit", e.DisplayText.ToString.Replace("-", "") & " Credit"), rect)
                ' Handled stops the grid from drawing its own text over this one. If anything
                ' above throws, Handled stays unset and the default text is drawn instead.
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
