' Builds the inventory screen's ribbon page, loads inventory data through two SQL data sources,
' and reacts to tile and grid events. On load, CreateOwnPage replaces any earlier ribbon category
' with the same name and wires its buttons to the private handlers further down, then Refresh
' fills both data sources for the current company code. Selecting a tile fills the ledger table
' for that item, and a change in GridView1's row count rebuilds the chart from the grid's summary
' totals. The delete, adjust and attention commands first copy the selected tile's id into
' EditRecordID, and each command ends with Refresh so the screen reloads.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class frminventory

    ''' <summary>
    ''' Each array pair is read as index 0 for the caption and index 1 for the control name. For
    ''' example, {"Inventory", "pageinventory"} gives a page captioned Inventory and named
    ''' pageinventory. The page and all its groups are built in full before the category is added to
    ''' the shared ribbon at the end.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()


        ' The category's Name is the key used just below to find and drop a category left over
        ' from an earlier call, so it must stay stable between loads.
        Dim OwnPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.Name = CategoryCaptionAndName(1), .AutoStretchPageHeaders = True}

        ' Groups appear on this page in the order they are added: New, Delete, Change, Actions,
        ' Advance, View.
        Dim OwnPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        Dim PageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim item As DevExpress.XtraBars.BarButtonItem
        Dim PageGroupCreate As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim itemPageGroupCreate As DevExpress.XtraBars.BarButtonItem

        Dim PageGroupFlow As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim itemPageGroupEdit As DevExpress.XtraBars.BarButtonItem
        Dim btnadvance_refresh, btnAdvance_clearfilter, btnAdvance_reapplyfilter, btnadvance_Filter As DevExpress.XtraBars.BarButtonItem
        Dim Adding_Other_PagePopupMenu1 As DevExpress.XtraBars.PopupMenu
        Dim additemtomenu As DevExpress.XtraBars.BarButtonItem
        Dim item_Added As DevExpress.XtraBars.BarSubItem
        Dim CustomePrint As DevExpress.XtraBars.BarButtonItem
        Dim barEditItem1 As DevExpress.XtraBars.BarEditItem, barEditItem2 As DevExpress.XtraBars.BarEditItem, barEditItem3 As DevExpress.XtraBars.BarEditItem
        Dim PageGroup6Contain8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim itemPageGroupContain8 As DevExpress.XtraBars.BarEditItem
        Dim PageGroupMail As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim itemPageGroupMail As DevExpress.XtraBars.BarButtonItem
        Dim btnOnlyReceipt, btnReceiptWithMessage As DevExpress.XtraBars.BarButtonItem

        ' Any existing category with the same name is removed, so opening the form again does not
        ' leave a duplicate category on the ribbon. Exit For stops the loop right after the
        ' removal, before the loop moves on over the changed collection.
        For Each v As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection

            If v.Name = OwnPageCategory.Name Then Startup.RibbonControl1.PageCategories.Remove(v) : Exit For
        Next

        ' The page is attached to the category now, but the category is only added to the ribbon
        ' at the end of the method.
        OwnPageCategory.Pages.Add(OwnPage)



        PageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup(("New")) With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ''Page group1
        item = New DevExpress.XtraBars.BarButtonItem
        ' Every item takes its Id from the ribbon's own bar manager, so items from this form do
        ' not share ids with items already on the ribbon.
        item.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        item.Caption = "New" & vbNewLine & "Inventory"
        ' Glyphs are loaded from an Images folder relative to the working directory. A missing
        ' file throws here and stops the whole page from being built.
        item.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        ' The handlers are parameterless Subs. VB relaxed delegate conversion lets them handle
        ' ItemClick without declaring the sender and event-args parameters.
        AddHandler item.ItemClick, AddressOf New1
        PageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {item})
        OwnPage.Groups.Add(PageGroup)


        ''Page group Delete

        PageGroupCreate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup(("Delete")) With {.ShowCaptionButton = False, .AllowTextClipping = False}
        itemPageGroupCreate = New DevExpress.XtraBars.BarButtonItem
        itemPageGroupCreate.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        itemPageGroupCreate.Caption = "Remove"
        itemPageGroupCreate.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler itemPageGroupCreate.ItemClick, AddressOf delete1
        PageGroupCreate.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {itemPageGroupCreate})
        OwnPage.Groups.Add(PageGroupCreate)

        ''Page group Edit

        PageGroupFlow = New DevExpress.XtraBars.Ribbon.RibbonPageGroup(("Change")) With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The Change group is already added to the page before PageGroupFlow is reused for the
        ' View group further down. Reassigning the variable does not remove this group.
        itemPageGroupEdit = New DevExpress.XtraBars.BarButtonItem
        itemPageGroupEdit.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        itemPageGroupEdit.Caption = "Adjust"
        itemPageGroupEdit.LargeGlyph = New Bitmap("Images\Convert_32x32.png")
        AddHandler itemPageGroupEdit.ItemClick, AddressOf Adjust
        PageGroupFlow.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {itemPageGroupEdit})
        OwnPage.Groups.Add(PageGroupFlow)

        ''Page group Actions
        PageGroupMail = New DevExpress.XtraBars.Ribbon.RibbonPageGroup(("Actions")) With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim itemPageGroupMaila As New DevExpress.XtraBars.BarButtonItem
        itemPageGroupMaila.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        itemPageGroupMaila.Caption = "Edit" & vbNewLine & "Attenstion"
        itemPageGroupMaila.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        ' The button is built in a local first and then assigned to the variable declared at the
        ' top. The same pattern repeats for the other buttons.
        itemPageGroupMail = itemPageGroupMaila
        AddHandler itemPageGroupMail.ItemClick, AddressOf ChangeAttenstio


        ''Page group Advance Option
        PageGroup6Contain8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Advance") With {.ShowCaptionButton = False, .AllowTextClipping = False}


        ' Refresh, Clear, Reapply and Custom Filter go into the Advance group. Of these, only
        ' Refresh gets a click handler in this method.
        Dim btnadvance_refresha As New DevExpress.XtraBars.BarButtonItem
        btnadvance_refresha.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnadvance_refresha.Caption = "Refresh"
        btnadvance_refresha.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        btnadvance_refresh = btnadvance_refresha
        AddHandler btnadvance_refresh.ItemClick, AddressOf getrrefresh

        Dim btnAdvance_clearfiltera As New DevExpress.XtraBars.BarButtonItem
        btnAdvance_clearfiltera.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnAdvance_clearfiltera.Caption = "Clear"
        btnAdvance_clearfiltera.Glyph = New Bitmap("Images\SlicerClearFilter.png")
        btnAdvance_clearfilter = btnAdvance_clearfiltera

        Dim btnAdvance_reapplyfiltera As New DevExpress.XtraBars.BarButtonItem
        btnAdvance_reapplyfiltera.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnAdvance_reapplyfiltera.Caption = "Reapply"
        btnAdvance_reapplyfiltera.Glyph = New Bitmap("Images\FilterReapply.png")
        btnAdvance_reapplyfilter = btnAdvance_reapplyfiltera

        Dim btnadvanceFilterb As New DevExpress.XtraBars.BarButtonItem
        btnadvanceFilterb.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnadvanceFilterb.Caption = "Custom Filter"
        btnadvanceFilterb.Glyph = New Bitmap("Images\AdvancedFilterDialog.png")
        btnadvance_Filter = btnadvanceFilterb

        ' The Advance group is filled here but added to the page after the Actions group, so
        ' Actions appears to its left.
        PageGroup6Contain8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnadvance_refresh, btnAdvance_clearfilter, btnAdvance_reapplyfilter, btnadvance_Filter})


        Dim printPreviewbar As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Report"}
        printPreviewbar.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        printPreviewbar.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown set to False splits the button. Clicking its main part
        ' runs printpreview, while its arrow opens the popup menu built below.
        printPreviewbar.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        printPreviewbar.ActAsDropDown = False
        AddHandler printPreviewbar.ItemClick, AddressOf printpreview
        ' Create a Popup Menu to act as the print preview's dropdown
        Adding_Other_PagePopupMenu1 = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        ' Create "Quick Print"
        additemtomenu = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Quick Print is the popup's only entry. It prints GridView1 straight away through
        ' Printview, without a preview.
        additemtomenu.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        additemtomenu.Glyph = New Bitmap("Images\PrintListRange (2).png")
        CustomePrint = additemtomenu
        AddHandler CustomePrint.ItemClick, AddressOf Printview

        ' Create "Export To" with drop-down menu items
        item_Added = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        item_Added.Glyph = New Bitmap("Images\SaveHollow.png")

        ' The PDF entry goes into the Export To sub-item, but that sub-item is not placed in the
        ' popup menu or in any ribbon group here.
        Dim subitemadded As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF"}
        subitemadded.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        subitemadded.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Dim PDFitem As DevExpress.XtraBars.BarButtonItem = subitemadded


        item_Added.AddItems(New DevExpress.XtraBars.BarButtonItem() {PDFitem})

        ' Add the items onto the Popup Menu
        Adding_Other_PagePopupMenu1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {CustomePrint})
        ' Linking the popup as DropDownControl is what makes the button's arrow show the Quick
        ' Print menu.
        printPreviewbar.DropDownControl = Adding_Other_PagePopupMenu1

        ' Add the Print Preview Bar Item to the Ribbon Page
        PageGroupMail.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {itemPageGroupMail, printPreviewbar})
        ' Actions holds the Edit Attention button and the split Report button.
        OwnPage.Groups.Add(PageGroupMail)
        OwnPage.Groups.Add(PageGroup6Contain8)

        ' EditValue sets each check box's starting state. Fixed Group Top and Smooth Scrolling
        ' start checked, and Show Footer starts unchecked.
        barEditItem1 = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        barEditItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemCheckEdit2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        repositoryItemCheckEdit2.Caption = "Fixed Group Top"
        repositoryItemCheckEdit2.AllowFocused = False
        barEditItem1.Edit = repositoryItemCheckEdit2
        itemPageGroupContain8 = barEditItem1
        ' A transparent back colour keeps the check editors from painting a box over the ribbon
        ' background. The same is done for the other two editors.
        itemPageGroupContain8.Edit.Appearance.BackColor = Color.Transparent

        barEditItem2 = New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        barEditItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemCheckEdit1a As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemCheckEdit1a.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        repositoryItemCheckEdit1a.Caption = "Show Footer"
        repositoryItemCheckEdit1a.AllowFocused = False
        barEditItem2.Edit = repositoryItemCheckEdit1a
        barEditItem2.Edit.Appearance.BackColor = Color.Transparent

        barEditItem3 = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        barEditItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim repositoryItemCheckEdit3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        repositoryItemCheckEdit3.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        repositoryItemCheckEdit3.Caption = "Smooth Scrolling"
        repositoryItemCheckEdit3.AllowFocused = False
        barEditItem3.Edit = repositoryItemCheckEdit3

        barEditItem3.Edit.Appearance.BackColor = Color.Transparent

        PageGroupFlow = New DevExpress.XtraBars.Ribbon.RibbonPageGroup(("View")) With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The items are listed here in display order, so Show Footer comes first even though it is
        ' built second.
        PageGroupFlow.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barEditItem2, itemPageGroupContain8, barEditItem3})
        OwnPage.Groups.Add(PageGroupFlow)

        ' The caption button is turned on for this group only. Clicking it builds a fresh settings
        ' popup each time and shows it at the current mouse position.
        Dim notifyGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        AddHandler notifyGroup.CaptionButtonClick, Sub()
                                                              ''SMS ADDING

                                                              Dim settingsMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                              ' The two settings entries are created without
                                                              ' manager-assigned ids and belong only to the
                                                              ' temporary popup.
                                                              Dim Mail_sett, sms_sett As DevExpress.XtraBars.BarButtonItem
                                                              Dim mailSettingButton As New DevExpress.XtraBars.BarButtonItem
                                                              mailSettingButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
                                                              mailSettingButton.Caption = "Mail Setting"
                                                              Mail_sett = mailSettingButton
                                                              Dim smsSettingButton As New DevExpress.XtraBars.BarButtonItem
                                                              smsSettingButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
                                                              smsSettingButton.Caption = "SMS Setting"
                                                              sms_sett = smsSettingButton
                                                              ' SMS Setting calls RibbonClass.SMSMMANAGER, and
                                                              ' Mail Setting passes Email_Manager to Child with
                                                              ' False.
                                                              AddHandler sms_sett.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                              AddHandler Mail_sett.ItemClick, Sub() Child(Email_Manager, False)
                                                              settingsMenu.AddItem(Mail_sett)
                                                              settingsMenu.AddItem(sms_sett)
                                                              settingsMenu.ShowPopup(MousePosition)
                                                          End Sub

        ' The Send Message button and the Mail sub-item are set up here, but this method does not
        ' add either one to a ribbon group.
        Dim btnAdvance_reapplyfiltera1 As New DevExpress.XtraBars.BarButtonItem
        btnAdvance_reapplyfiltera1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnAdvance_reapplyfiltera1.Caption = "Send" & vbNewLine & "Message"
        btnAdvance_reapplyfiltera1.LargeGlyph = New Bitmap("Images\custom mail 2.png")

        Dim BarSubItem2a As New DevExpress.XtraBars.BarSubItem
        BarSubItem2a.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarSubItem2a.Caption = "Mail"
        BarSubItem2a.LargeGlyph = New Bitmap("Images\CheckNames.png")


        ' AllowHtmlText on the next line makes the size, br and color tags render as formatting.
        ' This gives a larger title line above a grey description line.
        Dim btnadvance_Filtersss20 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") : btnadvance_Filtersss20.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        btnadvance_Filtersss20.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ' NoWrap keeps each two-line caption from wrapping further inside the menu, so every
        ' description stays on a single line.
        btnadvance_Filtersss20.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        btnOnlyReceipt = btnadvance_Filtersss20

        Dim btnadvance_Filtersss20a As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") : btnadvance_Filtersss20a.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        btnadvance_Filtersss20a.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        btnadvance_Filtersss20a.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        btnReceiptWithMessage = btnadvance_Filtersss20a

        ' Menu order follows the AddItem calls, so Receipt With Message is listed above Only
        ' Receipt.
        BarSubItem2a.AddItem(btnReceiptWithMessage)
        BarSubItem2a.AddItem(btnOnlyReceipt)


        ' The category is added only after its page is complete, then its page is selected so the
        ' inventory tab is showing when the form opens.
        Startup.RibbonControl1.PageCategories.Add(OwnPageCategory)
        Startup.RibbonControl1.SelectedPage = OwnPage
    End Sub

    Private Sub frminventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The category is named ctrinventorymanage, and CreateOwnPage uses that name to remove a
        ' stale copy. The page is named pageinventory.
        CreateOwnPage(New String() {"Inventory", "ctrinventorymanage"}, Color.FromArgb(207, 78, 81), New String() {"Inventory", "pageinventory"})
        ' Calls Refresh to fill both SQL data sources before the grid properties are applied and
        ' StopAnimation is called.
        Refresh()

        GridMajorProperty(GridView1, False, GridDesign.Advancedwithoutdatatype, True)
        GridMajorProperty(GridView2, False, GridDesign.Simple, True)

        StopAnimation()
    End Sub

    Private Sub TileView1_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemClick
        Try
            ' Task.Run only hands the work back through Invoke, so the ledger fill runs on the
            ' form's UI thread, where the bound dataset lives.
            Task.Run(Sub()

                         Invoke(Sub()
                                    Try
                                        ' The item id of the tile under focus is the fill
                                        ' parameter, so the ledger table then holds only that
                                        ' item's entries.
                                        TblinventoryledgerTableAdapter.Fill(DrateNex_OfficeDataSet.tblinventoryledger, GetRowValue(TileView1, colItemID))
                                    Catch ex As Exception
                                        Msg("ERR")
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            ' This outer Catch covers only starting the task. A failure during the fill is caught
            ' by the inner handler instead.
            Msg("ERR")
        End Try
    End Sub

    ''' <summary>
    ''' Element indexes 1 and 3 follow the order of elements in TileView1's item template. Any
    ''' exception, such as a missing element or a value that cannot be compared, is swallowed and
    ''' the tile keeps its default look.
    ''' </summary>
    Private Sub TileView1_ItemCustomize(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs) Handles TileView1.ItemCustomize
        Try

            ' With Option Strict off, the cell value is compared late-bound. For example, -5 takes
            ' this branch and gets an orange-red flag, while 12.5 takes the ElseIf branch and gets
            ' a green-grey flag.
            If TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) <= 0.0 Then
                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.FromArgb(255, 146, 108)
                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.OrangeRed
                e.Item.Elements(3).Image = New Bitmap("Images\QuickStepTemplateFlagAndMove.png")
            ElseIf (TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) > 0.0) Then
                e.Item.Elements(3).Image = New Bitmap("Images\FlagNextWeek.png")
                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.FromArgb(121, 169, 153)
                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.FromArgb(106, 106, 106)
            End If


            ' A value of exactly 0 first passes the <= 0 branch above, then this block overrides
            ' that styling with grey colours, the text Empty and a different flag.
            If TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) = 0.0 Then

                ' Text and Image are cleared before the new values are set, so none of the earlier
                ' branch's styling remains on element 3.
                e.Item.Elements(3).Text = ""
                e.Item.Elements(3).Image = Nothing
                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.Gray
                e.Item.Elements(3).Text = "Empty"
                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.FromArgb(178, 178, 178)
                e.Item.Elements(3).Image = New Bitmap("Images\FlagThisWeek.png")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        Try
            ' The check is on the column's FieldName, so renaming the column object does not
            ' change which cell gets the icon.
            If e.Column.FieldName = "GridColumn1" Then
                Dim info = TryCast(e.Cell, GridCellInfo)

                ' If Available is 0 or less, the cell's context image becomes the delete icon,
                ' otherwise the apply icon. For example, 0 shows delete and 3 shows apply. A new
                ' bitmap is loaded from disk on every draw of the cell.
                If (Convert.ToDouble(GridView1.GetRowCellValue(e.RowHandle, colAvailable)) <= 0) Then
                    TryCast(info.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo).ContextImage = New Bitmap("Images\Delete.png")

                Else
                    TryCast(info.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo).ContextImage = New Bitmap("Images\Apply_16x16.png")

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the SummaryValue of the column's first summary item. This throws if the column has
    ''' no summary items, which is why its callers wrap it in Try.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return CType(col.Summary.Item(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try
            ' Series 0 is cleared and rebuilt from totals each time the row count changes, so the
            ' chart always reflects the rows currently shown.
            ChartControl1.Series(0).Points.Clear()
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Sale", GetTotal(colSold)))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Purchase", GetTotal(colPurchased)))

            ' A negative total is found by looking for a minus sign in its text. For example, an
            ' Available total of -15 adds no Available point, while 15 adds one, so the chart
            ' shows only Sale and Purchase when stock is negative.
            If Not GetTotal(colAvailable).ToString().Contains("-") Then
                ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Available", GetTotal(colAvailable)))
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Single quotes are doubled so the text stays a valid criteria literal. For example,
            ' typing O'Brien gives [Item Name] LIKE '%O''Brien%'. The filter applies to the tiles
            ' only, not to GridView1.
            TileView1.ActiveFilterString = "[Item Name] LIKE '%" & Replace(TextEdit1.Text, "'", "''") & "%'"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub New1()
        ' Mode.NewRow opens the entry form for a new record, and Refresh runs once Child returns.
        Child(New frmNew_Inventory(Mode.NewRow), False)
        Refresh()
    End Sub

    Private Sub delete1()
        ' Both the row check and the confirmation must pass before anything is deleted.
        If CheckRow(TileView1, "InventoryIFD") Then
            If Question("Are you sure to delete this record?") Then

                ' EditRecordID is a field outside this method. Here it carries the id of the
                ' inventory row to delete.
                EditRecordID = GetRowValue(TileView1, colid)
                Dim context As New DataClasses1DataContext
                ' FirstOrDefault returns at most one row with that id, and that row is deleted on
                ' the next line.
                Dim c As tblInventorylinq = (From i In context.tblInventorylinqs Where i.id = EditRecordID Select i).FirstOrDefault
                context.tblInventorylinqs.DeleteOnSubmit(c)
                context.SubmitChanges()

                ' The item id is read from the same tile, so the item's ledger entries are deleted
                ' too.
                Dim currentItemId As Integer = GetRowValue(TileView1, colItemID)
                Dim db As New NewsDBMLDataContext
                ' AsEnumerable loads the ledger rows and filters them in memory. Val turns the
                ' item id into a number to match against each row's Item.
                Dim ProductQuery As IEnumerable(Of tblinventoryledger) = From i In db.tblinventoryledgers.AsEnumerable() Where i.Item = Val(currentItemId)
                ' ToList takes a snapshot of the matching rows first, so deleting them does not
                ' change the collection being looped over.
                Dim ledgerlist As IEnumerable(Of tblinventoryledger) = (From i In ProductQuery Select i).ToList()
                If ledgerlist IsNot Nothing Then
                    For Each ledger In ledgerlist
                        db.tblinventoryledgers.DeleteOnSubmit(ledger)
                        ' SubmitChanges runs inside the loop, so each ledger row is sent to the
                        ' database on its own.
                        db.SubmitChanges()
                    Next
                End If

                Refresh()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the selected tile's id in EditRecordID before frmNew_Inventory is created in Adjust
    ''' mode, then reloads the data once Child returns.
    ''' </summary>
    Sub Adjust()
        If CheckRow(TileView1, "InventoryIFD") Then
            EditRecordID = GetRowValue(TileView1, colid)
            Child(New frmNew_Inventory(Mode.Adjust), False)
            Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Works like Adjust, but opens frmNew_Inventory in ChangeAttenstion mode for the same selected
    ''' record.
    ''' </summary>
    Private Sub ChangeAttenstio()

        If CheckRow(TileView1, "InventoryIFD") Then
            EditRecordID = GetRowValue(TileView1, colid)
            Child(New frmNew_Inventory(Mode.ChangeAttenstion), False)
            Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Wraps Refresh so it matches the parameterless handler pattern used by the ribbon buttons.
    ''' </summary>
    Private Sub getrrefresh()
        Refresh()
    End Sub

    ''' <summary>
    ''' Runs from the main part of the split Report button. Printview runs from its Quick Print menu
    ''' entry.
    ''' </summary>
    Private Sub printpreview()
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub Printview()
        GridView1.Print()
    End Sub

    ''' <summary>
    ''' Because this Sub is named Refresh, calls to Refresh inside the form run this method. It
    ''' contains no Await, so it runs to completion on the caller's thread.
    ''' </summary>
    Public Async Sub Refresh()
        ' The XPO provider prefix is put in front of the stored connection string, and the same
        ' string is used for both data sources.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString


        ' The first parameter of each data source's first query is set to the current company
        ' code, so both fills return only that company's rows.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode

        ' Fill runs after the connection and parameter are set, so every refresh uses the current
        ' company code.
        SqlDataSource1.Fill()
        SqlDataSource2.Fill()


    End Sub

End Class
