' Shows companies in a DevExpress grid loaded from an SQL data source, and adds a "Manage" ribbon
' category to the shared Startup ribbon with buttons to add, remove, edit, print and reset the
' grid's sort, group and filter state. A navigation bar gets one link per grid column under
' "Group", "Sort (A-Z)" and "Sort (Z-A)", and a link's caption is the column field name that the
' click handler uses to find the column. On Load the work is marshalled to the UI thread and runs
' in a fixed order: build the ribbon page, build the nav bar links, load the data, then stop the
' loading animation. Most actions end by calling refresh so the grid reloads from the database.
' Editing passes the chosen row id to the NewCompany form through the shared EditRecordID value.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars


Public Class ManageCompany

#Region "New Ribbon"


    ''' <summary>
    ''' Grid settings and the combo item value are applied after InitializeComponent, because
    ''' GridView1 and RepositoryItemImageComboBox1 only exist once it has run. The first image-combo
    ''' item then takes _CompanyState as its value, so it matches cells holding that value.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        GlobalModule.GridMajorProperty(GridView1, True, GridDesign.Advanced, True)
        CType(RepositoryItemImageComboBox1.Items(0), DevExpress.XtraEditors.Controls.ComboBoxItem).Value = _CompanyState
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Builds three nav groups and one NavBarItem per grid column. The same item is linked into all
    ''' three groups, so a single caption serves as the key for grouping and for both sort
    ''' directions. It must run after GridView1 has its columns.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim groupBy As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        groupBy.Caption = "Group"
        groupBy.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")


        Dim SortAtoZ As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortAtoZ.Caption = "Sort (A-Z)"
        SortAtoZ.LargeImage = SharedImageCollection1.ImageSource.Images("SortUp.png")

        Dim SortZtoA As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortZtoA.Caption = "Sort (Z-A)"
        SortZtoA.LargeImage = SharedImageCollection1.ImageSource.Images("SortDown.png")
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim item As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add
            item.Caption = column.FieldName
            ' The type is compared by its full name string, so only columns whose ColumnType is
            ' exactly DateTime get the clock icon.
            If column.ColumnType.ToString = "System.DateTime" Then
                item.SmallImage = SharedImageCollection1.ImageSource.Images("Time_16x16")
            End If
            ' Columns matched here get an item but no links, so they cannot be grouped or sorted
            ' from the nav bar. Other columns are linked into every group.
            Select Case column.FieldName.ToLower
                Case "id", "Company Code"
                'do nothing
                Case Else
                    SortAtoZ.ItemLinks.Add(item)
                    SortZtoA.ItemLinks.Add(item)
                    groupBy.ItemLinks.Add(item)
            End Select

        Next

        NavBarControl1.Groups.Add(groupBy)
        NavBarControl1.Groups.Add(SortAtoZ)
        NavBarControl1.Groups.Add(SortZtoA)
    End Sub

    ''' <summary>
    ''' The XPO provider prefix is put before the stored connection string on each call, and Fill
    ''' then reloads the whole data source.
    ''' </summary>
    Public Sub refresh()
        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource1.Fill()
    End Sub


    ''' <summary>
    ''' Index 0 of each array is the caption and index 1 is the control name. HideAllHeader runs at
    ''' once, while the ribbon build is queued with BeginInvoke and runs after the current UI
    ''' message finishes.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        BeginInvoke(New MethodInvoker(Sub()
                     'Create RibbonPageCategory
                     Dim pageCategory1 As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}

                     Dim RibbonPage1 As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                     ' A category with the same name is removed before the new one is added, so
                     ' opening this form again replaces its ribbon category instead of adding a
                     ' second one. Exit For stops the loop right after Remove changes the
                     ' collection.
                     For Each pc As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                         If pc.Name = pageCategory1.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(pc)
                             Exit For
                         End If
                     Next

                     pageCategory1.Pages.Add(RibbonPage1)

                     ' Page groups.
                     Dim NewCompany As New DevExpress.XtraBars.BarButtonItem With {.RibbonStyle = RibbonItemStyles.Large, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "New Company"}
                     NewCompany.LargeGlyph = SharedImageCollection1.ImageSource.Images("add_32x32.png")
                     AddHandler NewCompany.ItemClick, AddressOf New_ItemClick


                     Dim pageGroup_New As RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     pageGroup_New.ItemLinks.AddRange(New BarItem() {NewCompany})

                     Dim DeleteCompany As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Remove"}
                     DeleteCompany.LargeGlyph = SharedImageCollection1.ImageSource.Images("DeleteItem.png")
                     AddHandler DeleteCompany.ItemClick, AddressOf DelBtn_ItemClick

                     Dim pageGroup_Delete As RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     pageGroup_Delete.ItemLinks.AddRange(New BarItem() {DeleteCompany})

                     Dim EditCompany As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Edit"}
                     ' These bitmaps are read from an Images folder relative to the current
                     ' working directory, and a missing file throws while the page is being built.
                     EditCompany.LargeGlyph = New Drawing.Bitmap("Images\Edit_32x32.png")
                     AddHandler EditCompany.ItemClick, AddressOf EditBtn_ItemClick

                     ' A split button: with ActAsDropDown False, clicking the main part raises
                     ' ItemClick (print preview), while the arrow opens popupMenu1.
                     Dim ReptCompany As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
                     ReptCompany.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     ReptCompany.LargeGlyph = New Drawing.Bitmap("Images\CreateReportInDesignView.png")
                     ReptCompany.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                     ReptCompany.ActAsDropDown = False
                     AddHandler ReptCompany.ItemClick, AddressOf PrintPrvBtn_ItemClick


                     Dim popupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                     Dim uiPrintPreview As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
                     uiPrintPreview.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     uiPrintPreview.Glyph = New Drawing.Bitmap("Images\PrintListRange (2).png")
                     AddHandler uiPrintPreview.ItemClick, AddressOf ReportBtn_ItemClick

                     Dim exportBarSubItem1 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     exportBarSubItem1.Glyph = New Drawing.Bitmap("Images\SaveHollow.png")
                     Dim uiExportToPdf As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
                     uiExportToPdf.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     uiExportToPdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                     exportBarSubItem1.AddItems(New DevExpress.XtraBars.BarButtonItem() {uiExportToPdf})

                     ' Only the Quick Print item is placed in the popup menu that the Report arrow
                     ' opens.
                     popupMenu1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {uiPrintPreview})
                     ReptCompany.DropDownControl = popupMenu1

                     Dim pageGroup_Action As RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     pageGroup_Action.ItemLinks.AddRange(New BarItem() {EditCompany, ReptCompany})

                     Dim ClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = SharedImageCollection1.ImageSource.Images("SortRemoveAllSorts.png")}
                     ClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     AddHandler ClearSort.ItemClick, AddressOf ClearSort_ItemClick

                     Dim ClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = SharedImageCollection1.ImageSource.Images("GroupItems.png")}
                     ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick

                     Dim ClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = SharedImageCollection1.ImageSource.Images("FilterClear.png")}
                     ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     AddHandler ClearFilter.ItemClick, AddressOf ClearFilter_ItemClick

                     Dim pageGroup_Additional As RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     pageGroup_Additional.ItemLinks.AddRange(New BarItem() {ClearGroup, ClearSort, ClearFilter})

                     Dim pageGroup_Options As RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Options") With {.ShowCaptionButton = False, .AllowTextClipping = False}

                     ' Each check edit in Options switches one GridView1 option when its value
                     ' changes. Show Footer starts unchecked, and Fixed Group Top starts checked.
                     Dim barEditPrintOption As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 90}
                     barEditPrintOption.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barEditPrintOption.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                     barEditPrintOption.Edit.Appearance.BackColor = Color.Transparent
                     barEditPrintOption.Edit.AppearanceFocused.BackColor = Color.Transparent
                     AddHandler barEditPrintOption.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                              ' The sender is the editor instance, so its
                                                                              ' EditValue holds the new checked state rather than
                                                                              ' the bar item's older value.
                                                                              If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                  GridView1.OptionsView.ShowFooter = True
                                                                              Else
                                                                                  GridView1.OptionsView.ShowFooter = False
                                                                              End If
                                                                          End Sub

                     Dim Bar_FixedGroupTopOption As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
                     Bar_FixedGroupTopOption.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     Bar_FixedGroupTopOption.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                     Bar_FixedGroupTopOption.Edit.Appearance.BackColor = Color.Transparent
                     Bar_FixedGroupTopOption.Edit.AppearanceFocused.BackColor = Color.Transparent
                     AddHandler Bar_FixedGroupTopOption.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                                   Else
                                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                                   End If
                                                                               End Sub

                     Dim Bar_SmoothScrollOption As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 120}
                     Bar_SmoothScrollOption.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     Bar_SmoothScrollOption.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                     Bar_SmoothScrollOption.Edit.Appearance.BackColor = Color.Transparent
                     Bar_SmoothScrollOption.Edit.AppearanceFocused.BackColor = Color.Transparent
                     AddHandler Bar_SmoothScrollOption.Edit.EditValueChanged, Sub()
                                                                                  If Bar_SmoothScrollOption.EditValue = False Then
                                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                                  Else
                                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                                  End If
                                                                              End Sub

                     pageGroup_Options.ItemLinks.AddRange(New DevExpress.XtraBars.BarEditItem() {barEditPrintOption, Bar_FixedGroupTopOption, Bar_SmoothScrollOption})

                     ' Add page groups to the Ribbon page.
                     RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pageGroup_New, pageGroup_Delete, pageGroup_Action, pageGroup_Additional, pageGroup_Options})

                     ' The category is added and its page selected only after every group is
                     ' filled, so the page first appears complete and already selected.
                     Me.Invoke(Sub() Startup.RibbonControl1.PageCategories.Add(pageCategory1))
                     Me.Invoke(Sub() Startup.RibbonControl1.SelectedPage = RibbonPage1)
                 End Sub))

    End Sub


#End Region


    ''' <summary>
    ''' The view is swapped between StartTransition and EndTransition so the change animates. For
    ''' Card and Slide, LayoutView1's ViewMode is set before it becomes MainView, so it is shown in
    ''' the new mode.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        TransitionManager1.StartTransition(Me)
        Select Case e.Item.Text
            Case "List"
                GridControl1.MainView = GridView1
            Case "Card"
                LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
                GridControl1.MainView = LayoutView1
            Case "Slide"
                LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
                GridControl1.MainView = LayoutView1
        End Select
        TransitionManager1.EndTransition()
    End Sub

    ''' <summary>
    ''' Task.Run hands the work to a pool thread, which Invokes it back onto the UI thread, so Load
    ''' returns without waiting. OfficeBarPicking can therefore run before the ribbon, nav bar and
    ''' data are ready.
    ''' </summary>
    Private Sub ManageCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   CreateOwnPage({"Manage", "ctrmanagecompany"}, Color.FromArgb(194, 128, 96), {"Company", "pageforcompany"})
                                   ApplyingNavBars()
                                   refresh()
                                   StopAnimation()
                               End Sub)
                 End Sub)
        OfficeBarPicking(Me.OfficeNavigationBar1)
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Both labels follow the focused row's company name and state columns each time focus
        ' moves.
        LabelControl1.Text = CStr(GridView1.GetFocusedRowCellValue(colCompanyName))
        LabelControl2.Text = CStr(GridView1.GetFocusedRowCellValue(colCompanyState))
    End Sub

    ''' <summary>
    ''' The clicked link's caption is a column FieldName, so it indexes GridView1.Columns directly.
    ''' Group sets GroupIndex 0, making that column the outermost group level.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

    ''' <summary>
    ''' NewCompany is opened in new-row mode, and refresh runs once Child returns so a newly saved
    ''' company can show up.
    ''' </summary>
    Private Sub New_ItemClick()
        Child(New NewCompany(Mode.NewRow), False)
        Me.refresh()
    End Sub


    ''' <summary>
    ''' The grid row is removed only after the database delete is submitted. If no Company has this
    ''' id, query is Nothing and DeleteOnSubmit throws into the Catch, which shows the error and
    ''' leaves the row in the grid.
    ''' </summary>
    Private Sub DelBtn_ItemClick()
        ' AndAlso skips the confirmation when CheckRow reports no usable row, so the user is only
        ' asked when there is something to delete.
        If CBool(GlobalModule.CheckRow(Me.GridView1)) AndAlso Question("Are you sure to delete this record?") Then
            ' The Using block disposes the data context on both the success path and the Catch
            ' path.
            Using Context As New DataClasses1DataContext
                Try
                    ' The id is read from the focused row's id column, and the Company with that
                    ' id is loaded so LINQ to SQL can delete it on submit.
                    Dim id = Convert.ToInt32(GetRowValue(Me.GridView1, Me.colid))
                    Dim query = (From i In Context.Companies Where i.id = id Select i).FirstOrDefault
                    Context.Companies.DeleteOnSubmit(query)
                    Context.SubmitChanges()
                    ' The local row is removed and the data is then reloaded from the database, so
                    ' the grid ends up matching the saved state.
                    Me.GridView1.DeleteSelectedRows()
                    alert(Me.FindForm, "Row Deleted", "We have succesfully deleted the row just you clicked")
                    Me.refresh()
                Catch ex As Exception
                    ' AppendAllText creates log.txt but not the Setting folder under the startup
                    ' path.
                    System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Comapany Delete" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    ErrorMessage(ex)
                End Try
            End Using
        End If
    End Sub

    Private Sub EditBtn_ItemClick()
        If CBool(GlobalModule.CheckRow(Me.GridView1)) Then
            ' EditRecordID is set before NewCompany is built, so the child form can read which
            ' record to load in edit mode.
            EditRecordID = CInt(GetRowValue(Me.GridView1, Me.colid))
            Child(New NewCompany(Mode.EditRow), False)
            Me.refresh()
        End If
    End Sub

    ''' <summary>
    ''' A row must be selected before the preview opens, though the preview shows the whole view.
    ''' </summary>
    Private Sub PrintPrvBtn_ItemClick()
        If CBool(GlobalModule.CheckRow(Me.GridView1)) Then
            Me.GridView1.ShowPrintPreview()
        End If
    End Sub

    ''' <summary>
    ''' Prints the view straight away, with no preview and no row check.
    ''' </summary>
    Private Sub ReportBtn_ItemClick()
        Me.GridView1.Print()
    End Sub

    ''' <summary>
    ''' Removes every column sort, then reloads the data.
    ''' </summary>
    Private Sub ClearSort_ItemClick()
        Me.GridView1.ClearSorting()
        Me.refresh()
    End Sub

    ''' <summary>
    ''' Ungroups every column, then reloads the data.
    ''' </summary>
    Private Sub ClearGroup_ItemClick()
        Me.GridView1.ClearGrouping()
        Me.refresh()
    End Sub

    Private Sub ClearFilter_ItemClick()
        ' An empty filter string clears the view's active filter, and refresh then reloads the
        ' rows.
        CType(Me.GridView1, DevExpress.XtraGrid.Views.Base.ColumnView).ActiveFilterString = ""
        Me.refresh()
    End Sub
End Class
