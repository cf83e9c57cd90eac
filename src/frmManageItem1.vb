' Item management screen: a grid of the current company's items, loaded from a SQL data source,
' with a ribbon page and a side navigation bar that drive sorting, grouping, export, printing and
' record changes. On load, the grid is configured, a ribbon category and page are built on the
' shared Startup ribbon with handlers wired back to this form, the navigation bar is filled from
' the grid's columns, and the data is filled. Ribbon buttons open child forms for adding, editing
' and barcode sheets, delete selected rows through a LINQ data context, and call refresh to
' reload. Check items in the ribbon's View group toggle the grid's footer, fixed groups and pixel
' scrolling. Focus changes feed a price chart, and the Office navigation bar swaps between the
' grid view and the tile view.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar.ViewInfo
Imports System.IO
Imports JalteNix.GlobalModule
Imports DevExpress.Charts.Native
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Utils.Behaviors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Data.Linq

Public Class frmManageItem1
    ''' <summary>
    ''' Writes the grid's rows to an .xls file the user picks, then offers to open it. Nothing
    ''' happens when the grid has no rows. The default file name appends day_month_year followed by
    ''' hour_minute in 12-hour form (hh), with no separator between the year and the hour.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToItem"
                SaveFileDialog1.FileName = "ExportToItem" + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' Any answer other than No opens the file. Process.Start hands the path to the
                    ' shell, which launches the program associated with .xls.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.No Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Export failed: " + ex.Message, "Export To", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Directory.CreateDirectory(Application.StartupPath + "\\" + "Setting")
            ' The log entry holds a header line, the exception message, and the stack trace from
            ' its last lowercase "c" onward.
            File.AppendAllText(Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt", Environment.NewLine + "Export To " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Builds three nav bar groups (Group, Sort (A-Z) and Sort (Z-A)) and fills them with one item
    ''' per grid column, so it must run after GridView1's columns exist. Each item's caption is the
    ''' column's FieldName, which NavBarControl1_LinkClicked later uses to look the column up.
    ''' </summary>
    Private Sub ApplyingNavBars()
        ''''''''''' Grouping ''''''''''''
        Dim groupingGroup As NavBarGroup = NavBarControl1.Groups.Add()
        groupingGroup.Caption = "Group"
        groupingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")


        ''''''''''' Sort Without Parameters A-Z ''''''''''''
        Dim sortingGroup As NavBarGroup = NavBarControl1.Groups.Add()
        sortingGroup.Caption = "Sort (A-Z)"
        sortingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        ''''''''''' Sort Without Parameters Z-A ''''''''''''
        Dim sortingGroup2 As NavBarGroup = NavBarControl1.Groups.Add()
        sortingGroup2.Caption = "Sort (Z-A)"
        sortingGroup2.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        For Each dataColumn As GridColumn In GridView1.Columns
            Dim navBarItem As NavBarItem = NavBarControl1.Items.Add()
            navBarItem.Caption = dataColumn.FieldName
            ' DateTime columns get a small image so they stand out in the lists. Other columns
            ' show their caption only.
            If dataColumn.ColumnType.ToString = "System.DateTime" Then
                navBarItem.SmallImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")
            End If
            ' The field name is lowered, so the match is case-insensitive. "ID" and "Company Code"
            ' are left out of all three groups, although their items are still created in the
            ' control's item collection.
            Select Case dataColumn.FieldName.ToLower
                Case "id"


                Case "company code"
                ' A single NavBarItem is linked into all three groups, so clicking it in any group
                ' raises the same LinkClicked event. The active group decides what the click does.
                Case Else
                    ''''''' For Sort A-Z
                    sortingGroup.ItemLinks.Add(navBarItem)
                    ''''''' For Sort Z-A
                    sortingGroup2.ItemLinks.Add(navBarItem)
                    ''''''' For Grouping
                    groupingGroup.ItemLinks.Add(navBarItem)
            End Select
        Next
        NavBarControl1.Groups.Add(groupingGroup)
        NavBarControl1.Groups.Add(sortingGroup)
        NavBarControl1.Groups.Add(sortingGroup2)

    End Sub
    ''' <summary>
    ''' Chooses the action from the active group's caption, so these strings must stay identical to
    ''' the captions set in ApplyingNavBars. The link caption is used as the column key: clicking
    ''' "Item Name" under Sort (Z-A) sorts that column descending.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 makes the clicked column the outermost group level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending

        End If
    End Sub
    ''' <summary>
    ''' Builds a contextual ribbon category and page on the Startup form's ribbon to hold this
    ''' form's buttons. Each array is read at index 0 for the caption and index 1 for the name, so
    ''' each needs at least two elements. The load handler passes {"Item", "ctritemmanage"} and
    ''' {"Item", "pageitems"}.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim New_RibbonPageCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        New_RibbonPageCategory.AutoStretchPageHeaders = True
        New_RibbonPageCategory.Name = CategoryCaptionAndName(1)
        Dim New_RibbonPage As New RibbonPage(PageCaptionAndName(0))
        New_RibbonPage.Name = PageCaptionAndName(1)
        Dim existingCategory As RibbonPageCategory = Nothing
        ' Scans every category on the shared ribbon for one with the same Name. If several match,
        ' the last one found is the one removed.
        For Each item As Object In Startup.RibbonControl1.TotalPageCategory.Collection
            If CType(item, RibbonPageCategory).Name = New_RibbonPageCategory.Name Then
                existingCategory = CType(item, RibbonPageCategory)
            End If
        Next
        ' Removing the earlier category keeps a second opening of this form from stacking two
        ' categories with the same name on the ribbon.
        If existingCategory IsNot Nothing Then
            Startup.RibbonControl1.PageCategories.Remove(existingCategory)
            Startup.RibbonControl1.Pages.Remove(New_RibbonPage)
        End If
        Startup.RibbonControl1.SelectedPage = New_RibbonPage
        '''''''''''''''''''
        New_RibbonPageCategory.Pages.Add(New_RibbonPage)

        Dim NewIetm As New BarButtonItem
        ' Every bar item takes its Id from the ribbon's manager, so ids stay unique across all
        ' items placed on the shared ribbon.
        NewIetm.Id = Startup.RibbonControl1.Manager.GetNewItemId
        NewIetm.Caption = "New Item"
        ' Bitmap paths are relative, so they resolve against the process's current directory. A
        ' missing file throws here and stops the page from being built.
        NewIetm.LargeGlyph = New System.Drawing.Bitmap("Images\Version_32x32.png")
        AddHandler NewIetm.ItemClick, AddressOf NewIetm_ItemClick
        Dim New_RibbonPageGroup As New RibbonPageGroup With {.Text = "New", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroup.ItemLinks.AddRange(New BarItem() {NewIetm})


        '''''''''''''''''''
        Dim Removeitem As New BarButtonItem
        Removeitem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Removeitem.Caption = "Remove"
        Removeitem.LargeGlyph = New System.Drawing.Bitmap("Images\Delete_32x32.png")
        AddHandler Removeitem.ItemClick, AddressOf Removeitem_ItemClick
        Dim New_RibbonPageGroupDelete As New RibbonPageGroup With {.Text = "Delete", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupDelete.ItemLinks.AddRange(New BarItem() {Removeitem})

        ''''''''' Export To Excel '''''''''''''''''''''
        Dim ExportToExel As New BarButtonItem
        ExportToExel.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ExportToExel.Caption = "Export To Excel"
        ExportToExel.LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")
        AddHandler ExportToExel.ItemClick, AddressOf ExportToExel_ItemClick
        Dim New_RibbonPageGroupexportexcel As New RibbonPageGroup With {.Text = "Export To Excel", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupexportexcel.ItemLinks.AddRange(New BarItem() {ExportToExel})
        ''''''''' Refresh '''''''''''''''''''''
        Dim RefreshItem As New BarButtonItem
        RefreshItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        RefreshItem.Caption = "Refresh"
        RefreshItem.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")
        AddHandler RefreshItem.ItemClick, AddressOf RefreshItem_ItemClick
        Dim New_RibbonPageGroupRefresh As New RibbonPageGroup With {.Text = "Refresh", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupRefresh.ItemLinks.AddRange(New BarItem() {RefreshItem})
        ''''''''''' sheet BarCode ''''''''''''''''''''''''''
        Dim Barcodeitem As New BarButtonItem
        Barcodeitem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Barcodeitem.Caption = "BarCode" + vbNewLine + "Sheet"
        ' The barcode glyph comes from the form's image collection instead of a file on disk.
        Barcodeitem.LargeGlyph = ImageCollection1.Images("barcode_32x32.png")
        AddHandler Barcodeitem.ItemClick, AddressOf Barcodeitem_ItemClick
        Dim New_RibbonPageGroupBarcodeitem As New RibbonPageGroup With {.Text = "Prodution", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupBarcodeitem.ItemLinks.AddRange(New BarItem() {Barcodeitem})


        '''''''''''''''''''''''''''''''''''''''''


        Dim ModifyItem As New BarButtonItem
        ModifyItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ModifyItem.Caption = "Edit"
        ModifyItem.LargeGlyph = New System.Drawing.Bitmap("Images\Edit_32x32.png")
        AddHandler ModifyItem.ItemClick, AddressOf ModifyItem_ItemClick
        '''''''''''''''''''''''
        Dim PrintItem As New BarButtonItem
        PrintItem.Caption = "Report"
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        PrintItem.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown False splits the button. Clicking its face raises
        ' PrintItem_ItemClick, while the arrow opens the popup holding Quick Print.
        PrintItem.ButtonStyle = BarButtonStyle.DropDown
        PrintItem.ActAsDropDown = False
        AddHandler PrintItem.ItemClick, AddressOf PrintItem_ItemClick
        Dim PopupControlcontainer1 As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        ' Quick Print is created against the ribbon's manager, so it belongs to the shared
        ' ribbon's item set.
        Dim Viewitem As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        Viewitem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Viewitem.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        AddHandler Viewitem.ItemClick, AddressOf Viewitem_ItemClick
        '''''''''''''''''''''''''''
        Dim ExportToSubItem As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToSubItem.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")

        Dim pdfitem As New BarButtonItem
        pdfitem.Caption = "PDF"
        pdfitem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        pdfitem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportToSubItem.AddItems(New BarButtonItem() {pdfitem})
        '''''''''''''''''''''''''''''
        PopupControlcontainer1.ItemLinks.AddRange(New BarItem() {Viewitem})
        PrintItem.DropDownControl = PopupControlcontainer1
        Dim New_RibbonPageAction As New RibbonPageGroup With {.Text = "Action", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageAction.ItemLinks.AddRange(New BarItem() {ModifyItem, PrintItem})


        Dim ClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ClearSort.Glyph = New System.Drawing.Bitmap("Images\SlicerClearFilter.png")
        AddHandler ClearSort.ItemClick, AddressOf ClearSort_ItemClick
        Dim ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ClearGroup.Glyph = New System.Drawing.Bitmap("Images\FilterReapply.png")
        AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick

        Dim Clearfilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        Clearfilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Clearfilter.Glyph = New System.Drawing.Bitmap("Images\AdvancedFilterDialog.png")
        AddHandler Clearfilter.ItemClick, AddressOf Clearfilter_ItemClick
        Dim New_RibbonPageGroupAdditional As New RibbonPageGroup With {.Text = "Additional", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupAdditional.ItemLinks.AddRange(New BarItem() {ClearGroup, ClearSort, Clearfilter})

        ' Check item for fixed groups. It starts checked, which matches the load handler turning
        ' AllowFixedGroups off.
        Dim Fixed_Group_Top As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110}
        Fixed_Group_Top.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim Fixed_Group_Top_Edit As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        Fixed_Group_Top_Edit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Fixed_Group_Top_Edit.Caption = "Fixed Group Top"
        Fixed_Group_Top_Edit.AllowFocused = False
        Fixed_Group_Top.Edit = Fixed_Group_Top_Edit
        Fixed_Group_Top.Edit.Appearance.BackColor = Drawing.Color.Transparent
        AddHandler Fixed_Group_Top.Edit.EditValueChanged, Sub()
                                                               ' The mapping is inverted. When the item's EditValue
                                                               ' reads False, fixed groups are allowed; when it
                                                               ' reads True, they are turned off.
                                                               If Fixed_Group_Top.EditValue = False Then
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub

        Dim ShowFooter As BarEditItem = New BarEditItem With {.EditValue = False, .EditWidth = 110}
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim ShowFooter_Edit As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        ShowFooter_Edit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        ShowFooter_Edit.Caption = "Show Footer"
        ShowFooter_Edit.AllowFocused = False
        ShowFooter.Edit = ShowFooter_Edit
        ShowFooter.Edit.Appearance.BackColor = Drawing.Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                          ' Unlike the other two toggles, this one reads the
                                                          ' value from the editor that raised the event, so a
                                                          ' checked box shows the footer directly.
                                                          If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                              GridView1.OptionsView.ShowFooter = True
                                                          Else
                                                              GridView1.OptionsView.ShowFooter = False
                                                          End If
                                                      End Sub

        Dim SmoothScrolling As BarEditItem = New BarEditItem With {.EditValue = True, .EditWidth = 110}
        SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim SmoothScrolling_Edit As RepositoryItemCheckEdit = New RepositoryItemCheckEdit
        SmoothScrolling_Edit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        SmoothScrolling_Edit.Caption = "Smooth Scrolling"
        SmoothScrolling_Edit.AllowFocused = False
        SmoothScrolling.Edit = SmoothScrolling_Edit
        SmoothScrolling.Edit.Appearance.BackColor = Drawing.Color.Transparent
        AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                               ' Same inverted mapping as Fixed Group Top: False
                                                               ' enables pixel scrolling and True disables it.
                                                               If SmoothScrolling.EditValue = False Then
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub

        Dim New_RibbonPageGroupView As New RibbonPageGroup With {.Text = "View", .ShowCaptionButton = False, .AllowTextClipping = False}
        New_RibbonPageGroupView.ItemLinks.AddRange(New BarItem() {ShowFooter, Fixed_Group_Top, SmoothScrolling})
        ' The order in this array sets the left-to-right order of the groups on the page.
        New_RibbonPage.Groups.AddRange(New RibbonPageGroup() {New_RibbonPageGroup, New_RibbonPageGroupDelete, New_RibbonPageGroupexportexcel, New_RibbonPageAction, New_RibbonPageGroupBarcodeitem, New_RibbonPageGroupRefresh, New_RibbonPageGroupView, New_RibbonPageGroupAdditional})
        ' The category is attached to the ribbon only after its page is fully populated.
        Startup.RibbonControl1.PageCategories.Add(New_RibbonPageCategory)
    End Sub
    ''' <summary>
    ''' Reloads the grid's data source for the current company. Task.Run only posts the work back
    ''' through Invoke, so the connection setup and Fill run on the UI thread while the worker
    ''' thread waits for them to finish.
    ''' </summary>
    Public Sub refresh()
        System.Threading.Tasks.Task.Run(Sub()    'Async Loading the form
                                            Me.Invoke(Sub()
                                                          ' The stored connection string is prefixed with the
                                                          ' XpoProvider key, which the DevExpress SQL data
                                                          ' source reads to choose its SQL Server provider.
                                                          SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                          ' The first parameter of the first query is bound to
                                                          ' the global _CompanyCode, so only that company's
                                                          ' rows are filled.
                                                          SqlDataSource1.Queries.Item(0).Parameters(0).Value = _CompanyCode
                                                          SqlDataSource1.Fill()
                                                      End Sub)
                                        End Sub)
    End Sub
    ''' <summary>
    ''' Invoke is called from a worker while the UI thread is still inside this handler, so the
    ''' invoked block runs only after Load returns. OfficeBarPicking therefore runs before the grid
    ''' setup, ribbon page and data fill.
    ''' </summary>
    Private Sub frmManageItem_Load(sender As Object, e As EventArgs) Handles Me.Load
        System.Threading.Tasks.Task.Run(Sub()    'Async Loading the form
                                            Me.Invoke(Sub()
                                                          GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

                                                          ' Fixed groups start off, matching the Fixed Group
                                                          ' Top check item, which starts checked.
                                                          GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                          GridView1.OptionsBehavior.AutoExpandAllGroups = False
                                                          CreateOwnPage({"Item", "ctritemmanage"}, Color.FromArgb(203, 228, 86), {"Item", "pageitems"})
                                                          ' Nav bar items are generated from GridView1's
                                                          ' columns, so this call follows the grid setup.
                                                          ApplyingNavBars()
                                                          refresh()
                                                          StopAnimation()
                                                      End Sub)
                                        End Sub)
        GlobalModule.OfficeBarPicking(OfficeNavigationBar1)
    End Sub

    ''' <summary>
    ''' Draws an icon in each Item Name cell, chosen by the first character of the row's Type value;
    ''' for example, a Type of "Service" loads Images\S.png.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "Item Name" Then
            Dim editor As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
            Try
                ' Any failure is swallowed and the cell draws without an icon. This covers an
                ' empty Type, a null cell info or a missing image file.
                CType(editor.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo).ContextImage = New System.Drawing.Bitmap("Images\" + GridView1.GetRowCellValue(e.RowHandle, colType).ToString.Substring(0, 1) + ".png")
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Swaps the grid control's main view to TileView1 for the "Tile" item and to GridView1 for any
    ''' other item, then groups the new view by Group Name. The transition manager animates the
    ''' switch between the Start and End calls.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        TransitionManager1.StartTransition(Me)
        If e.Item.Text = "Tile" Then
            GridControl1.MainView = TileView1
            TileView1.Columns("Group Name").GroupIndex = 0
        Else
            GridControl1.MainView = GridView1
            GridView1.Columns("Group Name").GroupIndex = 0
        End If

        TransitionManager1.EndTransition()
    End Sub
    ''' <summary>
    ''' Rebuilds the first chart series from the focused row's selling price, purchase price and
    ''' hidden cost. Errors such as a missing series or an empty grid are ignored.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ChartControl1.Series.Item(0).Points.Clear()
            ChartControl1.Series.Item(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Selling Price", GetRowValue(GridView1, colSellingPrice)))
            ChartControl1.Series.Item(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Purchase Price", GetRowValue(GridView1, colPurchasePrice)))
            ChartControl1.Series.Item(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Hidden Cost", GetRowValue(GridView1, colCost)))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the item editor in new-row mode, then reloads the grid.
    ''' </summary>
    Private Sub NewIetm_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        refresh()
    End Sub
    ''' <summary>
    ''' Deletes every selected row from the items table and then from the grid, but only when a row
    ''' passes CheckRow and the user confirms.
    ''' </summary>
    Private Sub Removeitem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            If Question("Are you sure to delete this record?") = True Then
                Dim rowId As Double
                ' Every selected row is deleted from the table before the grid rows are removed.
                ' Rows with no matching item are skipped.
                Using dbConnect As New NewsDBMLDataContext
                    For Each rowHandle As Integer In GridView1.GetSelectedRows()
                        ' Val turns the id cell into a Double, so a blank or non-numeric cell
                        ' gives 0.
                        rowId = Val(GridView1.GetRowCellValue(rowHandle, colid))
                        Dim uiquery = From i In dbConnect.Itemslinqtables Where i.id = rowId Select i
                        Dim da As Itemslinqtable = uiquery.FirstOrDefault()
                        If da IsNot Nothing Then
                            dbConnect.Itemslinqtables.DeleteOnSubmit(da)
                        End If
                    Next
                    ' All deletions collected in the loop are sent to the database in a single
                    ' SubmitChanges call.
                    dbConnect.SubmitChanges()
                End Using
                ' Grid rows are removed locally as well, and the refresh after the alert refills
                ' the grid from the database.
                GridView1.DeleteSelectedRows()
                alert(Me.FindForm, "Row Deleted", "We have succesfully deleted the row just you clicked")
                refresh()
            End If
        End If

    End Sub
    Private Sub ExportToExel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ExporttoItem()
    End Sub
    Private Sub RefreshItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub
    ''' <summary>
    ''' Opens the barcode sheet generator only for a checked row whose GridColumn3 value is neither
    ''' "0" nor empty; otherwise it shows a message. The record id is stored in EditRecordID, and
    ''' the name, barcode value and selling price are passed to the generator.
    ''' </summary>
    Private Sub Barcodeitem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) And GetRowValue(GridView1, GridColumn3).ToString <> "0" And GetRowValue(GridView1, GridColumn3).ToString <> "" Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New frmBarCode_Generator(GetRowValue(GridView1, colItemName), GetRowValue(GridView1, GridColumn3), GetRowValue(GridView1, colSellingPrice)), False)
        Else
            Msg("May be you've not filled barcode number in selected item")
        End If
    End Sub
    ''' <summary>
    ''' The row being edited is passed through the shared EditRecordID. The constructor gets EditRow
    ''' mode and -1.
    ''' </summary>
    Private Sub ModifyItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Add_New_Item(Mode.EditRow, -1), False)
            refresh()
        End If
    End Sub
    ''' <summary>
    ''' The face of the Report button opens a print preview, while Quick Print in its drop-down
    ''' prints directly.
    ''' </summary>
    Private Sub PrintItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub Viewitem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    ''' <summary>
    ''' Each clear action resets one grid setting and then reloads the data from the source.
    ''' </summary>
    Private Sub ClearSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub Clearfilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string removes every active filter on the view.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
End Class
