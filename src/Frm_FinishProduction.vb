' Lists finish-production records for the current company in GridView1 and shows the rows linked
' to the focused record in GridView2, with a ribbon page and a nav bar that drive the grid. On
' load, the grids are configured, the ribbon category and nav bar are built, and refresh fills the
' main grid from SqlDataSource2 filtered by _CompanyCode. Each change of focused row refills
' SqlDataSource1 with that row's ID, so the detail grid follows the selection. Ribbon buttons open
' FrmFinishProduction in new or show mode, print, clear sort, group or filter, and call refresh
' again so the list is reloaded from the database.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class Frm_FinishProduction
    ''' <summary>
    ''' Strips the release build output folder from the startup path, so a run from that folder
    ''' points at the project root; any other startup path is kept as it is.
    ''' </summary>
    Dim appFolder As String = System.Windows.Forms.Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Holds the global connection string as it stood when the form was created.
    ''' </summary>
    Dim con As String = GlobalModule.GblConectionString
    ''' <summary>
    ''' Opens a FrmFinishProduction in new-row mode through Child, then reloads the list once Child
    ''' returns.
    ''' </summary>
    Public Sub NewRecord()
        Dim n As Integer = GridView1.FocusedRowHandle
        Child(New FrmFinishProduction(Mode.NewRow), False)
        refresh()
    End Sub

    ''' <summary>
    ''' Builds a colored ribbon category holding one page for this form; both string arrays give the
    ''' caption at index 0 and the control name at index 1, so each must have at least two entries.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim ribbonCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        ribbonCategory.AutoStretchPageHeaders = True
        ribbonCategory.Name = CategoryCaptionAndName(1)

        Dim ribbonPage1 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        ribbonPage1.Name = PageCaptionAndName(1)

        ' Removes any category left under the same name, so opening the form again replaces the
        ' old category instead of adding a second one. Exit For stops the loop after the removal,
        ' before the enumeration can move on over a changed collection.
        For Each cate As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If cate.Name = ribbonCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(cate)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = ribbonPage1
        ribbonCategory.Pages.Add(ribbonPage1)

        Dim btnNew As New DevExpress.XtraBars.BarButtonItem
        ' Each bar item takes a fresh ID from the ribbon's manager, so IDs stay unique across all
        ' items it holds.
        btnNew.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNew.Caption = "New"
        ' Bitmaps are loaded from a relative Images folder, which resolves against the process's
        ' current directory; a missing file throws while the page is being built.
        btnNew.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler btnNew.ItemClick, AddressOf NewRecord
        Dim pgNew As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgNew.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnNew})

        Dim btnShow As New DevExpress.XtraBars.BarButtonItem
        btnShow.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnShow.Caption = "Show"
        btnShow.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler btnShow.ItemClick, AddressOf ShowRecord

        Dim btnReport As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        btnReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' A DropDown button with ActAsDropDown off has two parts: clicking the main part runs
        ' ShowReport (print preview), and the arrow opens the popup menu assigned below.
        btnReport.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        btnReport.ActAsDropDown = False
        AddHandler btnReport.ItemClick, AddressOf ShowReport

        ' The popup holds only Quick Print, which sends GridView1 straight to the printer.
        Dim rm As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnPrint.ItemClick, AddressOf QuickPrint
        Dim biExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        biExport.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim biPdf As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF"}
        biPdf.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        biPdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        biExport.AddItems(New DevExpress.XtraBars.BarButtonItem() {biPdf})
        rm.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnPrint})
        btnReport.DropDownControl = rm

        Dim pgAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnShow, btnReport})

        Dim btnRefresh As New DevExpress.XtraBars.BarButtonItem()
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim pgRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRefresh})
        AddHandler btnRefresh.ItemClick, AddressOf RefreshGrid

        Dim btnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearSort.ItemClick, AddressOf ClearSort

        Dim btnClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        btnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearGroup.ItemClick, AddressOf ClearGroup

        Dim btnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        btnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearFilter.ItemClick, AddressOf ClearFilter

        Dim pgAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgAdditional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnClearGroup, btnClearSort, btnClearFilter})

        Dim chkFixedGroup As New DevExpress.XtraBars.BarEditItem()
        chkFixedGroup.EditValue = True
        chkFixedGroup.EditWidth = 110
        chkFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Each View toggle is a check editor in the ribbon; its EditValueChanged sender is the
        ' in-place editor, which is why the handler casts sender to BaseEdit to read the new
        ' state.
        chkFixedGroup.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        chkFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        ' Turns GridView1's fixed group rows on or off to match the box; the box starts checked.
        AddHandler chkFixedGroup.Edit.EditValueChanged,
            Sub(sender As Object, e As EventArgs)
                If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                End If
            End Sub

        Dim chkShowFooter As New DevExpress.XtraBars.BarEditItem()
        chkShowFooter.EditValue = False
        chkShowFooter.EditWidth = 110
        chkShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        chkShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        chkShowFooter.Edit.Appearance.BackColor = Color.Transparent
        ' Shows or hides GridView1's summary footer; the box starts unchecked, matching a footer
        ' that is hidden by default.
        AddHandler chkShowFooter.Edit.EditValueChanged,
            Sub(sender As Object, e As EventArgs)
                If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                    GridView1.OptionsView.ShowFooter = True
                Else
                    GridView1.OptionsView.ShowFooter = False
                End If
            End Sub

        Dim chkSmoothScroll As New DevExpress.XtraBars.BarEditItem()
        chkSmoothScroll.EditValue = True
        chkSmoothScroll.EditWidth = 110
        chkSmoothScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        chkSmoothScroll.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        chkSmoothScroll.Edit.Appearance.BackColor = Color.Transparent
        AddHandler chkSmoothScroll.Edit.EditValueChanged,
            Sub()
                If chkSmoothScroll.EditValue = False Then
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                End If
            End Sub

        Dim pgView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        pgView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {chkShowFooter, chkFixedGroup, chkSmoothScroll})

        Dim biMail As New DevExpress.XtraBars.BarSubItem()
        biMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        biMail.Caption = "Mail"
        biMail.LargeGlyph = New Bitmap("Images\CheckNames.png")
        Dim biReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        biReceipt.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        biReceipt.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        biReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        Dim pgMail As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' One popup with the mail and SMS setting commands is built here and shown at the cursor
        ' on every click. MousePosition is in screen coordinates, which ShowPopup expects.
        Dim settingsMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnMailSetting As New DevExpress.XtraBars.BarButtonItem
        btnMailSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        btnMailSetting.Caption = "Mail Setting"
        Dim btnSmsSetting As New DevExpress.XtraBars.BarButtonItem
        btnSmsSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        btnSmsSetting.Caption = "SMS Setting"
        Dim smsItem As DevExpress.XtraBars.BarButtonItem = btnSmsSetting
        AddHandler smsItem.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        Dim mailItem As DevExpress.XtraBars.BarButtonItem = btnMailSetting
        AddHandler mailItem.ItemClick, Sub() Child(My.Forms.Email_Manager, False)
        settingsMenu.AddItem(btnMailSetting)
        settingsMenu.AddItem(btnSmsSetting)
        AddHandler pgMail.CaptionButtonClick,
            Sub(s, e)
                settingsMenu.ShowPopup(MousePosition)
            End Sub

        ' The order of this array is the left-to-right order of the groups on the page.
        ribbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgNew, pgAction, pgRefresh, pgView, pgAdditional, pgMail})

        ' The category is added last, after all groups and items are attached to the page.
        Startup.RibbonControl1.PageCategories.Add(ribbonCategory)
    End Sub
    ''' <summary>
    ''' Each focus change points SqlDataSource1's query parameter at the focused row's ID and
    ''' refills it, so GridView2 shows the rows for that record. The connection string is set again
    ''' each time from the settings value, prefixed with the XPO provider name. Any error is shown
    ''' in a message box, so it does not escape the event.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colID)
            SqlDataSource1.Fill()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads GridView1 from SqlDataSource2, with the first query parameter set to the current
    ''' company code, so only that company's records are listed.
    ''' </summary>
    Public Sub refresh()


        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()

    End Sub
    ''' <summary>
    ''' The task only hands the setup back to the UI thread through Invoke, so the setup runs after
    ''' this Load handler returns while all control access stays on the UI thread.
    ''' </summary>
    Private Sub FrmProduction_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim sh As System.Threading.Tasks.Task = System.Threading.Tasks.Task.Run(
            Sub()
                Invoke(Sub()
                           GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

                           ' GridView2 is a bare detail list: no column headers, no find panel,
                           ' and no horizontal lines.
                           GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                           GridView2.OptionsView.ShowColumnHeaders = False
                           GridView2.OptionsFind.AlwaysVisible = False
                           GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

                           ' The category and page names given here are what CreateOwnPage matches
                           ' on to remove an earlier copy.
                           CreateOwnPage({"Finish Production", "ctrFinishProduction"}, Color.FromArgb(146, 200, 152), {"Finish Production", "pagesforFinishProdution"})
                           ApplyingNavBars()


                           ' refresh runs after the nav bar is built, which reads GridView1's
                           ' columns, not its data.
                           refresh()
                           StopAnimation()


                       End Sub)
            End Sub)
    End Sub
    ''' <summary>
    ''' Builds three nav bar groups (Group, Sort A-Z, Sort Z-A), each listing the same item for
    ''' every GridView1 column. The item caption is the column's FieldName, which
    ''' NavBarControl1_LinkClicked later uses to look the column up.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim GroupBar As NavBarGroup
        GroupBar = NavBarControl1.Groups.Add
        GroupBar.Caption = "Group"
        GroupBar.LargeImage = ImageCollection1.Images("GroupLevel.png")

        Dim SortAscBar As NavBarGroup
        SortAscBar = NavBarControl1.Groups.Add
        SortAscBar.Caption = "Sort (A-Z)"
        SortAscBar.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim SortDesBar As NavBarGroup
        SortDesBar = NavBarControl1.Groups.Add
        SortDesBar.Caption = "Sort (Z-A)"
        SortDesBar.LargeImage = ImageCollection1.Images("SortDown.png")

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim MyItem As NavBarItem = NavBarControl1.Items.Add
            MyItem.Caption = col.FieldName
            ' Date columns are marked with a clock icon, found by comparing the column type's full
            ' name.
            If col.ColumnType.ToString = "System.DateTime" Then
                MyItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            ' The match is done in lower case, so the ID and company code columns are left out of
            ' all three groups whatever their casing; every other column is linked into each
            ' group.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    SortAscBar.ItemLinks.Add(MyItem)
                    SortDesBar.ItemLinks.Add(MyItem)
                    GroupBar.ItemLinks.Add(MyItem)
            End Select
        Next
        NavBarControl1.Groups.Add(GroupBar)
        NavBarControl1.Groups.Add(SortAscBar)
        NavBarControl1.Groups.Add(SortDesBar)
    End Sub
    ''' <summary>
    ''' Picks the action from the active group's caption, which must match the captions set in
    ''' ApplyingNavBars, and finds the column by the link caption, which is its FieldName. For
    ''' example, clicking "Date" under "Sort (Z-A)" sorts GridView1 descending on the Date column,
    ''' and clicking it under "Group" makes it the top grouping level.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
    ''' <summary>
    ''' Opens the focused record only when its ID is zero or more. The ID is passed through
    ''' GlobalModule.EditRecordID before the form is created in show mode.
    ''' </summary>
    Private Sub ShowRecord(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            GlobalModule.EditRecordID = Convert.ToInt32(GetRowValue(GridView1, colID))
            Child(New FrmFinishProduction(Mode.show), False)
        End If
    End Sub

    Private Sub ShowReport(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Shows a print preview of GridView1 as it is displayed, with its current sort, grouping
        ' and filter.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrint(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub RefreshGrid(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()

    End Sub
    ''' <summary>
    ''' Each clear command resets the grid's view state and then reloads the data from the database.
    ''' </summary>
    Private Sub ClearSort(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroup(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string removes every active column and find filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

End Class
