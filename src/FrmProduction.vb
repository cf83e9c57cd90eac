' Shows a company's production records in a master grid, with a second grid listing the rows tied
' to the focused record, and adds a ribbon category to the Startup form's ribbon for working with
' them. On load, the grids are styled, CreateOwnPage builds the ribbon page, ApplyingNavBars fills
' the side bar with the grid's field names, and refresh loads the master list filtered by
' _CompanyCode. Ribbon clicks route to NewRecord, EditRecondAlt, DeleteRecord, the print methods
' and the clear methods. The record and clear actions reload the list afterwards, and delete does
' so only when a row was removed. Focusing a master row reloads the detail grid from
' SqlDataSource1 with that row's ID, and editing hands the chosen ID over through EditRecordID
' before Frm_Production is created.
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar


Public Class FrmProduction
    ''' <summary>
    ''' Strips the release output folder from the startup path, so a path ending
    ''' "...\MyApp\bin\x86\Release" becomes "...\MyApp". Replace acts on every occurrence of that
    ''' text, and a path without it is kept unchanged.
    ''' </summary>
    Private appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Read once when the form is created. DeleteRecord opens its connection with this string,
    ''' while refresh and the detail load build theirs from My.Settings instead.
    ''' </summary>
    Private con As String = GblConectionString
    ''' <summary>
    ''' Acts only when the focused row's ID cell is zero or more; otherwise it returns without
    ''' opening anything.
    ''' </summary>
    Sub EditRecord(action As Mode)
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            ' Set before Frm_Production is constructed, so the global already holds the focused
            ' row's ID when the child form is created.
            EditRecordID = Convert.ToInt32(GetRowValue(GridView1, colID))

            Child(New Frm_Production(action), False)
            ' Reloads the master list from the database after Child returns.
            refresh()
        Else
            Return
        End If
    End Sub
    ''' <summary>
    ''' Unlike EditRecord, no focused-row check is made: Frm_Production opens in NewRow mode
    ''' whatever is selected, and the list is reloaded afterwards.
    ''' </summary>
    Sub NewRecord()
        Dim focusedRow As Integer
        focusedRow = GridView1.FocusedRowHandle
        Child(New Frm_Production(Mode.NewRow), False)
        refresh()
    End Sub
    ''' <summary>
    ''' Builds this form's ribbon category and page on the Startup form's ribbon and wires each
    ''' button to a method of this form. Both arrays are read as {caption, name}; the category name
    ''' is what the loop below matches to remove an earlier copy.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()
        Dim category As RibbonPageCategory
        ' The third constructor argument makes the category visible; its Name is taken from the
        ' second element of the array.
        category = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
                .AutoStretchPageHeaders = True,
                .Name = CategoryCaptionAndName(1)
            }

        Dim ownPage As RibbonPage = New RibbonPage(PageCaptionAndName(0)) With {
                .Name = PageCaptionAndName(1)
            }

        ' If a category with the same name is already on the ribbon, for example from an earlier
        ' opening of this form, it is removed so only one copy exists. Exit For ends the loop
        ' right after the removal, so enumeration does not continue over the changed collection.
        For Each existingCategory As RibbonPageCategory In My.Forms.Startup.RibbonControl1.TotalPageCategory.Collection
            If existingCategory.Name = category.Name Then
                My.Forms.Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                My.Forms.Startup.RibbonControl1.Pages.Remove(ownPage)
                Exit For
            End If
        Next

        My.Forms.Startup.RibbonControl1.SelectedPage = ownPage
        category.Pages.Add(ownPage)

        Dim BarButtonItem12 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem
        ' Each item takes a fresh ID from the ribbon's bar manager, so it cannot clash with items
        ' already on the ribbon.
        BarButtonItem12.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem12.Caption = "New"
        ' Relative image paths resolve against the process's current directory; if the file is not
        ' found, the Bitmap constructor throws and the page is not built.
        BarButtonItem12.LargeGlyph = New Bitmap("Images\Version_32x32.png")

        AddHandler BarButtonItem12.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                  NewRecord()
                                              End Sub
        Dim newGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        newGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem12})

        Dim removeButton As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem With
                {
                .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId(),
                .Caption = "Remove",
                .LargeGlyph = New Bitmap("Images\Delete_32x32.png")}

        ' DeleteRecord takes no parameters. VB's relaxed delegate conversion still lets it handle
        ' ItemClick, and the same holds for the other AddressOf handlers below.
        AddHandler removeButton.ItemClick, AddressOf DeleteRecord
        Dim deleteGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        deleteGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {removeButton})

        Dim BarButtonItem16 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem With
                    {
                    .Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId(),
                    .Caption = "Edit",
                    .LargeGlyph = New Bitmap("Images\Edit_32x32.png")}

        AddHandler BarButtonItem16.ItemClick, AddressOf EditRecondAlt

        Dim BarButtonItem46 As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Report"}

        BarButtonItem46.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem46.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown False, clicking the main part of the button raises
        ' ItemClick (print preview), while the arrow opens DropDownControl, the popup holding
        ' Quick Print.
        BarButtonItem46.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        BarButtonItem46.ActAsDropDown = False

        AddHandler BarButtonItem46.ItemClick, AddressOf PrintAlt

        ' This popup becomes the Report button's drop-down and holds only the Quick Print item.
        Dim DropDownFilterDate As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(My.Forms.Startup.RibbonControl1.Manager)

        Dim BarButtonItemd28 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Quick Print")
        BarButtonItemd28.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItemd28.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler BarButtonItemd28.ItemClick, AddressOf PrintDirectAlt

        Dim BarSubItem59 As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem(My.Forms.Startup.RibbonControl1.Manager, "Export To")
        BarSubItem59.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim BarButtonItem81 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF"}
        BarButtonItem81.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem81.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        BarSubItem59.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem81})

        DropDownFilterDate.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemd28})
        BarButtonItem46.DropDownControl = DropDownFilterDate

        Dim actionGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' Edit and Report share the Action group, and the order of this array sets their order on
        ' screen.
        actionGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem16, BarButtonItem46})

        Dim BarButtonItem35 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem35.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem35.Caption = "Refresh"
        BarButtonItem35.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim refreshGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refreshGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem35})

        AddHandler BarButtonItem35.ItemClick, AddressOf RefreshAlt

        ' The glyphs for Clear Sort, Clear Group and Clear Filter come from the form's
        ' ImageCollection1 by key, unlike the large buttons, which load from files.
        Dim BarButtonItem36 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        BarButtonItem36.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BarButtonItem36.ItemClick, AddressOf ClearSort

        Dim BarButtonItem37 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        BarButtonItem37.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BarButtonItem37.ItemClick, AddressOf ClearGroup

        Dim BarButtonItem38 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        BarButtonItem38.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler BarButtonItem38.ItemClick, AddressOf ClearFilter
        Dim additionalGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        additionalGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem37, BarButtonItem36, BarButtonItem38})

        ' The initial EditValue is set before any handler is attached, so starting ticked does not
        ' itself change the grid.
        Dim tabView As New DevExpress.XtraBars.BarEditItem() With {.EditValue = CBool(True), .EditWidth = 110}
        tabView.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        Dim riFixedGroupHeaderRight As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        riFixedGroupHeaderRight.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        riFixedGroupHeaderRight.Caption = "Fixed Group Top"
        riFixedGroupHeaderRight.AllowFocused = False
        tabView.Edit = riFixedGroupHeaderRight
        tabView.Edit.Appearance.BackColor = Color.Transparent
        ' Reads the sender, the in-place editor that raised the event, rather than tabView. Ticked
        ' turns fixed group rows on in GridView1, and unticked turns them off.
        AddHandler tabView.Edit.EditValueChanged, Sub(sender__1, e__2)
                                                      If CBool(CType(sender__1, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                          GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                      Else
                                                          GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                      End If
                                                  End Sub


        ' Starts unticked; each toggle copies the new check state into GridView1's ShowFooter.
        Dim tabFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = CBool(False),
        .EditWidth = 110}

        tabFooter.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()

        Dim riCheckEdit8 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        riCheckEdit8.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        riCheckEdit8.Caption = "Show Footer"
        riCheckEdit8.AllowFocused = False

        tabFooter.Edit = riCheckEdit8
        tabFooter.Edit.Appearance.BackColor = Color.Transparent

        AddHandler tabFooter.Edit.EditValueChanged, Sub(sender__1, e__2) If CBool(CType(sender__1, DevExpress.XtraEditors.BaseEdit).EditValue) Then GridView1.OptionsView.ShowFooter = True Else GridView1.OptionsView.ShowFooter = False
        Dim tabInertiaScrolling As New DevExpress.XtraBars.BarEditItem() With {.EditValue = CBool(True),
       .EditWidth = 110}
        tabInertiaScrolling.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()

        Dim riCheckEdit14 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}


        tabInertiaScrolling.Edit = riCheckEdit14
        tabInertiaScrolling.Edit.Appearance.BackColor = Color.Transparent
        ' Unlike the two handlers above, this one reads the bar item's EditValue instead of the
        ' sender's. It turns pixel scrolling on when that value reads False and off otherwise.
        AddHandler tabInertiaScrolling.Edit.EditValueChanged, Sub(sender__1, e__2)
                                                                  If tabInertiaScrolling.EditValue = CBool(False) Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub

        Dim viewGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The View group shows Show Footer, Fixed Group Top and Smooth Scrolling in this order.
        viewGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {tabFooter, tabView, tabInertiaScrolling})

        Dim BarSubItem8 As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem()
        BarSubItem8.Id = My.Forms.Startup.RibbonControl1.Manager.GetNewItemId()
        BarSubItem8.Caption = "Mail"
        BarSubItem8.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The caption uses the bar's HTML-like tags for size, line break and colour. They render
        ' only because AllowHtmlText is set on the next lines.
        Dim BarButtonItem14 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(My.Forms.Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")

        BarButtonItem14.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarButtonItem14.Glyph = New Bitmap("Images\MailMergeStartLabels.png")

        ' NoWrap keeps each line of the two-line caption on one row when the item is shown in a
        ' menu.
        BarButtonItem14.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ' Only this group shows a caption button. One popup with the Mail and SMS setting items is
        ' built here and shown at the mouse position on every click.
        Dim notifyGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        Dim settingsMenu As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(My.Forms.Startup.RibbonControl1.Manager)

        Dim BarButtonItemd23 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItemd23.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarButtonItemd23.Caption = "Mail Setting"

        Dim BarButtonItemd228 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()

        BarButtonItemd228.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarButtonItemd228.Caption = "SMS Setting"
        AddHandler BarButtonItemd228.ItemClick, Sub(sender11 As Object, e12 As DevExpress.XtraBars.ItemClickEventArgs)
                                                    RibbonClass.SMSMMANAGER()
                                                End Sub

        AddHandler BarButtonItemd23.ItemClick, Sub(sender11 As Object, e12 As DevExpress.XtraBars.ItemClickEventArgs)
                                                   ' My.Forms.Email_Manager is the project's default
                                                   ' instance, so repeated clicks hand the same form
                                                   ' object to Child instead of a new one.
                                                   Child(My.Forms.Email_Manager, False)

                                               End Sub

        settingsMenu.AddItem(BarButtonItemd23)
        settingsMenu.AddItem(BarButtonItemd228)
        AddHandler notifyGroup.CaptionButtonClick, Sub(sender__1, e__2)
                                               settingsMenu.ShowPopup(MousePosition)
                                           End Sub
        notifyGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem14})

        ' The order in this array is the order on the page, so Additional appears after View even
        ' though it was built first.
        ownPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {newGroup, deleteGroup, actionGroup, refreshGroup, viewGroup, additionalGroup, notifyGroup})

        ' The category is added only after it holds the page, and it carries
        ' CategoryCaptionAndName(1), the name the removal loop matches on the next call.
        My.Forms.Startup.RibbonControl1.PageCategories.Add(category)
    End Sub
    ''' <summary>
    ''' Reloads the master grid for the current company. It is called after data changes, after each
    ''' clear action and by the Refresh button.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which provider to use. The rest
        ' of the string comes from My.Settings, not from con, and it is rebuilt on each call.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The first parameter of the first query receives the company code, so the grid lists only
        ' that company's records.
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub
    Private Sub FrmProduction_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Task.Run hands the work to a pool thread, which passes it straight back through Invoke.
        ' Load therefore returns first, and the steps then run in order on the UI thread.
        Task.Run(Sub()
                     Invoke(Sub()
                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                GridView2.OptionsView.ShowColumnHeaders = False
                                GridView2.OptionsFind.AlwaysVisible = False
                                GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                ' The ribbon page is built before the nav bars and the data load.
                                ' StopAnimation runs last, after Fill has finished loading the
                                ' grid.
                                CreateOwnPage({"Production", "ctrProduction"}, Color.FromArgb(146, 200, 152), {"Production", "pagesforProdution"})
                                ApplyingNavBars()
                                refresh()
                                StopAnimation()
                            End Sub)
                 End Sub)
    End Sub

    ''' <summary>
    ''' This reloads the component list with the focused row's ID as P_ItemID. Any exception is
    ''' shown, and the right-hand list keeps its previous contents.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try


            ' The connection string is rebuilt before every fill, with the same prefix and
            ' settings value as in refresh.
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            ' The focused master row's ID fills the first parameter of the detail query.
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colID)
            SqlDataSource1.Fill()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Creates three nav bar groups whose links are GridView1's field names. Clicking a link
    ''' applies the action of the active group, as handled in NavBarControl1_LinkClicked.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim nbGroupGrouping As NavBarGroup = NavBarControl1.Groups.Add()
        nbGroupGrouping.Caption = "Group"
        nbGroupGrouping.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim nbGroupSorting1 As NavBarGroup = NavBarControl1.Groups.Add()
        nbGroupSorting1.Caption = "Sort (A-Z)"
        nbGroupSorting1.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim nbGroupSorting2 As NavBarGroup = NavBarControl1.Groups.Add()
        nbGroupSorting2.Caption = "Sort (Z-A)"
        nbGroupSorting2.LargeImage = ImageCollection1.Images("SortDown.png")
        ' Each column gets a single NavBarItem that is linked into all three groups. Its caption,
        ' the FieldName, is the key LinkClicked uses to look the column up again.
        For Each column As GridColumn In GridView1.Columns
            Dim item As NavBarItem = NavBarControl1.Items.Add()
            item.Caption = column.FieldName
            ' Compares the type's full name as text, so only plain DateTime columns get the clock
            ' icon. A Nullable(Of DateTime) column has a different name and gets none.
            If column.ColumnType.ToString() = "System.DateTime" Then item.SmallImage = ImageCollection1.Images("Time_16x16")

            ' ToLower makes the match case-insensitive. A column named "ID" or "Company Code"
            ' still gets an item, but no link in any group, so it can be neither grouped nor
            ' sorted from here.
            Select Case column.FieldName.ToLower()
                Case ("id"), ("company code")

                Case Else
                    nbGroupSorting1.ItemLinks.Add(item)
                    nbGroupSorting2.ItemLinks.Add(item)
                    nbGroupGrouping.ItemLinks.Add(item)
            End Select
        Next
        NavBarControl1.Groups.Add(nbGroupGrouping)
        NavBarControl1.Groups.Add(nbGroupSorting1)
        NavBarControl1.Groups.Add(nbGroupSorting2)
    End Sub

    ''' <summary>
    ''' Picks the action from the caption of the active group, so these strings must match the
    ''' captions set in ApplyingNavBars exactly.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 makes the clicked column the outermost grouping level; clicking a date
            ' field's link, for example, groups the rows by that date.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
    ''' <summary>
    ''' The master row is deleted first, then its rows in Production_Row_Detail. Both deletes are
    ''' limited to the current company. The detail delete, the message and the refresh run only if
    ''' the master delete removed a row, so an item with no detail rows also leaves the list.
    ''' </summary>
    Private Sub DeleteRecord()
        ' Same guard as EditRecord: nothing happens unless the focused row's ID is zero or more.
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            If Question("Are you Sure To Delete This Production Item ?") = True Then
                Dim kid As String = GetRowValue(GridView1, colID).ToString()
                Dim productionId As Integer = Convert.ToInt32(GetRowValue(GridView1, colID))
                ' Opens the connection with con, the string read when the form was created.
                Dim CN As New SqlClient.SqlConnection(con)
                CN.Open()
                Try
                ' Values go in as parameters, and AddWithValue infers an int parameter from
                ' productionId.
                Dim deleteMaster As New SqlClient.SqlCommand("Delete From Producttion_Master where ID = @ID and Company_ID = @CompanyID", CN)
                deleteMaster.Parameters.AddWithValue("@ID", productionId)
                deleteMaster.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                Dim masterRowsDeleted As Integer = deleteMaster.ExecuteNonQuery
                If masterRowsDeleted > 0 Then
                    Dim deleteDetails As New SqlClient.SqlCommand("Delete From Production_Row_Detail where P_ItemID = @ID and Company_ID = @CompanyID", CN)
                    deleteDetails.Parameters.AddWithValue("@ID", productionId)
                    deleteDetails.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                    deleteDetails.ExecuteNonQuery()
                    MessageBox.Show("Delete Record Successfull.....")
                    refresh()
                End If
                Finally
                    CN.Close()
                End Try
            End If

        End If
    End Sub
    ''' <summary>
    ''' Handler for the Edit button. It checks the focused ID, then calls EditRecord in EditRow
    ''' mode, which makes the same check and sets EditRecordID again before opening the form.
    ''' </summary>
    Private Sub EditRecondAlt()
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            EditRecordID = Convert.ToInt32(GetRowValue(GridView1, colID))

            EditRecord(Mode.EditRow)

        Else
            Return
        End If
    End Sub
    Private Sub PrintAlt()
        ' The preview follows the grid as currently shown, with its grouping, sorting and filter.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub PrintDirectAlt()
        ' Sends the grid straight to the printer, with no preview step.
        GridView1.Print()
    End Sub
    Private Sub RefreshAlt()
        refresh()
    End Sub
    Private Sub ClearSort()
        ' Removes the sort from every column, then reloads the data.
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroup()
        ' Ungroups all columns, then reloads the data.
        GridView1.ClearGrouping()
        refresh()

    End Sub
    Private Sub ClearFilter()
        ' An empty filter string removes the grid's active filter before the data is reloaded.
        GridView1.ActiveFilterString = ""
        refresh()

    End Sub

End Class
