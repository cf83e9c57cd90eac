' Builds the item-management ribbon page for this user control and loads its data. On load, a
' block is queued to the UI thread that configures grid grouping and calls CreateOwnPage, which
' replaces any earlier "ctritemmanage" category with a freshly built one. It then calls refresh to
' fill SqlDataSource1 for the current company code. CreateOwnPage wires each ribbon button to a
' handler method of the form, hands the View and two Category check items to a PopupOptions
' instance, and stores the remaining tax check items in form fields. Both the load handler and
' refresh return before their queued work runs.
Imports System.Data.SqlClient
Imports DevExpress.Printing.Core.PdfExport.Metafile
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraBars
Imports System.Threading.Tasks
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Partial Public Class frmManageItem
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Each string array must hold the caption at index 0 and the control Name at index 1; a
    ''' shorter array throws IndexOutOfRangeException. The category Name is the key used to find and
    ''' replace an earlier copy, so callers must pass the same name each time for the replacement to
    ''' happen.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim category As DevExpress.XtraBars.Ribbon.RibbonPageCategory
        ' The third constructor argument True makes the category visible.
        category = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}


        Dim myCustomPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        ' Categories are matched by Name only. With the load call below, a second instance finds
        ' the earlier "ctritemmanage" category and removes it before adding its own, so the ribbon
        ' keeps one Item category instead of two.
        For Each existingCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If existingCategory.Name = category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                Startup.RibbonControl1.Pages.Remove(myCustomPage)
                ' Stopping at the first match removes at most one category per call and ends the
                ' enumeration once the ribbon's category list has changed.
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = myCustomPage
        category.Pages.Add(myCustomPage)
        '_____________________________________________Manage ______________________________________________________

        Dim newentry As New DevExpress.XtraBars.BarButtonItem
        ' Every item takes its Id from the shared ribbon manager, so IDs stay unique across all
        ' items that manager holds, including those on other pages.
        newentry.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        newentry.Caption = "New Item"
        ' New Bitmap with a relative path resolves against the process's current directory, and a
        ' missing file throws. That exception escapes this method into the load handler's Try, and
        ' the category is then never added to the ribbon.
        newentry.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler newentry.ItemClick, AddressOf AddNewItem
        ' ShowCaptionButton False hides the group's corner button, and AllowTextClipping False
        ' keeps captions whole; every group below uses the same pair.
        Dim newgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        newgroup.ItemLinks.AddRange(New BarItem() {newentry})
        Dim deleteentry As New DevExpress.XtraBars.BarButtonItem
        deleteentry.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        deleteentry.Caption = "Remove"
        deleteentry.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler deleteentry.ItemClick, AddressOf DeleteItem
        Dim deletegroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        deletegroup.ItemLinks.AddRange(New BarItem() {deleteentry})

        Dim Editentry As New DevExpress.XtraBars.BarButtonItem
        Editentry.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Editentry.Caption = "EditPrice"
        Editentry.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler Editentry.ItemClick, AddressOf EditItemPrice
        Dim Editgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("EditPrice") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Editgroup.ItemLinks.AddRange(New BarItem() {Editentry})

        Dim Export As New DevExpress.XtraBars.BarButtonItem
        Export.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Export.Caption = "Export To Excel"
        Export.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        AddHandler Export.ItemClick, AddressOf ExportItems
        Dim exportgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        exportgroup.ItemLinks.AddRange(New BarItem() {Export})

        Dim refresh As New DevExpress.XtraBars.BarButtonItem
        refresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        refresh.Caption = "Refresh"
        refresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        AddHandler refresh.ItemClick, AddressOf RefreshItems
        Dim refreashgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refreashgroup.ItemLinks.AddRange(New BarItem() {refresh})

        Dim BarcodeSheet As New DevExpress.XtraBars.BarButtonItem
        BarcodeSheet.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarcodeSheet.Caption = "BarCode" & vbNewLine & "Sheet"
        ' This glyph is taken by key from the form's ImageCollection1 rather than read from disk,
        ' so it does not depend on the working directory.
        BarcodeSheet.LargeGlyph = ImageCollection1.Images("barcode_32x32.png")
        AddHandler BarcodeSheet.ItemClick, AddressOf GenerateBarcode
        Dim Producitongroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Prodution") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Producitongroup.ItemLinks.AddRange(New BarItem() {BarcodeSheet})


        '_____________________________________action
        Dim editButton As New DevExpress.XtraBars.BarButtonItem
        editButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        editButton.Caption = "Edit"
        editButton.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler editButton.ItemClick, AddressOf EditItem
        ' A button, not a group: with DropDown style and ActAsDropDown False, clicking the main
        ' part raises PrintPreviewItems while the arrow opens the popup menu.
        Dim reportButton As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        reportButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        reportButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        reportButton.ButtonStyle = BarButtonStyle.DropDown
        reportButton.ActAsDropDown = False

        AddHandler reportButton.ItemClick, AddressOf PrintPreviewItems


        ' The menu is created on the ribbon's manager so that Quick Print, registered with the
        ' same manager, can be linked into it.
        Dim reportMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim qprint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        qprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        qprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler qprint.ItemClick, AddressOf PrintItems


        Dim subItem As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        subItem.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim pdfprint As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
        pdfprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pdfprint.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        subItem.AddItems(New DevExpress.XtraBars.BarButtonItem() {pdfprint})

        reportMenu.ItemLinks.AddRange(New BarItem() {qprint})
        ' This popup is what the arrow half of the DropDown-style Report button opens.
        reportButton.DropDownControl = reportMenu
        Dim actiongroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        actiongroup.ItemLinks.AddRange(New BarItem() {editButton, reportButton})

        '___________________________________________Additional

        Dim clearSortButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = New Bitmap("Images\SlicerClearFilter.png")}
        clearSortButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clearSortButton.ItemClick, AddressOf ClearItemSorting
        Dim clrgrp As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = New Bitmap("Images\FilterReapply.png")}
        clrgrp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrgrp.ItemClick, AddressOf ClearItemGrouping

        Dim clrfil As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = New Bitmap("Images\AdvancedFilterDialog.png")}
        clrfil.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrfil.ItemClick, AddressOf ClearItemFilter
        Dim additionalgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' Links appear in the listed order (Clear Group, Clear Sort, Clear Filter), not in the
        ' order the items were created.
        additionalgroup.ItemLinks.AddRange(New BarItem() {clrgrp, clearSortButton, clrfil})

        '__________________________________view
        Dim opt As New PopupOptions(Nothing) With {.db = Me}
        Dim fixedGroupTopItem As New DevExpress.XtraBars.BarEditItem
        fixedGroupTopItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Starts unchecked, matching the AllowFixedGroups False that the load handler sets on
        ' GridView1 before calling this method.
        fixedGroupTopItem.EditValue = False
        fixedGroupTopItem.EditWidth = 110
        Dim fixedGroupTopEdit As New RepositoryItemCheckEdit()
        fixedGroupTopEdit.GlyphAlignment = HorzAlignment.Default
        fixedGroupTopEdit.Caption = "Fixed Group Top"
        fixedGroupTopEdit.AllowFocused = False
        fixedGroupTopItem.Edit = fixedGroupTopEdit

        ' The handler is attached to the repository editor's EditValueChanged, which the in-place
        ' check editor raises as the user toggles it. The Category items below use the bar item's
        ' own event instead.
        AddHandler fixedGroupTopItem.Edit.EditValueChanged, AddressOf opt.WeightByDefault_EditValueChanged


        ' A transparent back colour lets the check box sit on the ribbon's background; the same
        ' line follows each check item.
        fixedGroupTopItem.Edit.Appearance.BackColor = Color.Transparent


        Dim showFooterItem As New DevExpress.XtraBars.BarEditItem
        showFooterItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        showFooterItem.EditValue = False
        showFooterItem.EditWidth = 110
        Dim showFooterEdit As New RepositoryItemCheckEdit()
        showFooterEdit.GlyphAlignment = HorzAlignment.Default
        showFooterEdit.Caption = "Show Footer"
        showFooterEdit.AllowFocused = False
        showFooterItem.Edit = showFooterEdit

        AddHandler showFooterItem.Edit.EditValueChanged, AddressOf opt.ShowFooter_EditValueChanged

        showFooterItem.Edit.Appearance.BackColor = Color.Transparent


        Dim smoothScrollingItem As New DevExpress.XtraBars.BarEditItem
        smoothScrollingItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Unlike every other toggle on this page, this one starts checked.
        smoothScrollingItem.EditValue = True
        smoothScrollingItem.EditWidth = 110
        Dim smoothScrollingEdit As New RepositoryItemCheckEdit()
        smoothScrollingEdit.GlyphAlignment = HorzAlignment.Default
        smoothScrollingEdit.Caption = "Smooth Scrolling"
        smoothScrollingEdit.AllowFocused = False
        smoothScrollingItem.Edit = smoothScrollingEdit

        AddHandler smoothScrollingItem.Edit.EditValueChanged, AddressOf opt.DDetailsByPixel_EditValueChanged

        smoothScrollingItem.Edit.Appearance.BackColor = Color.Transparent

        Dim viewgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        viewgroup.ItemLinks.AddRange(New BarItem() {showFooterItem, fixedGroupTopItem, smoothScrollingItem})

        '___________________________________________Include Tax


        Dim cateAutoWeightItem As New DevExpress.XtraBars.BarEditItem
        cateAutoWeightItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cateAutoWeightItem.EditValue = False
        ' Widths grow from 110 to 140 and 150 for the longer category captions.
        cateAutoWeightItem.EditWidth = 140
        Dim cateAutoWeightEdit As New RepositoryItemCheckEdit()
        cateAutoWeightEdit.GlyphAlignment = HorzAlignment.Default
        cateAutoWeightEdit.Caption = "Is CateAutoWeight"
        cateAutoWeightEdit.AllowFocused = False
        cateAutoWeightItem.Edit = cateAutoWeightEdit

        ' Subscribed on the BarEditItem itself, so the sender is the bar item and the event
        ' follows changes to the item's EditValue.
        AddHandler cateAutoWeightItem.EditValueChanged, AddressOf opt.AllAskWeight_EditValueChanged


        cateAutoWeightItem.Edit.Appearance.BackColor = Color.Transparent


        Dim cateSellIncludeTaxItem As New DevExpress.XtraBars.BarEditItem
        cateSellIncludeTaxItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cateSellIncludeTaxItem.EditValue = False
        cateSellIncludeTaxItem.EditWidth = 150
        Dim cateSellIncludeTaxEdit As New RepositoryItemCheckEdit()
        cateSellIncludeTaxEdit.GlyphAlignment = HorzAlignment.Default
        cateSellIncludeTaxEdit.Caption = "Is CateSellIncludeTax"
        cateSellIncludeTaxEdit.AllowFocused = False
        cateSellIncludeTaxItem.Edit = cateSellIncludeTaxEdit

        AddHandler cateSellIncludeTaxItem.EditValueChanged, AddressOf opt.AllSellIncludeTax_EditValueChanged

        cateSellIncludeTaxItem.Edit.Appearance.BackColor = Color.Transparent


        Dim catePurchaseIncludeTaxItem As New DevExpress.XtraBars.BarEditItem
        catePurchaseIncludeTaxItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        catePurchaseIncludeTaxItem.EditValue = False
        catePurchaseIncludeTaxItem.EditWidth = 150
        Dim catePurchaseIncludeTaxEdit As New RepositoryItemCheckEdit()
        catePurchaseIncludeTaxEdit.GlyphAlignment = HorzAlignment.Default
        catePurchaseIncludeTaxEdit.Caption = "Is CatPurchaseIncludeTax"
        catePurchaseIncludeTaxEdit.AllowFocused = False
        catePurchaseIncludeTaxItem.Edit = catePurchaseIncludeTaxEdit

        ' No handler is attached to this item; it is only kept in the form field MenuCheckBy,
        ' where other members of the form can read or set it. MenuUnCheckAll, MenuCheckBySaleTax
        ' and MenuCheckByPurchaseTax below follow the same pattern.
        MenuCheckBy = catePurchaseIncludeTaxItem

        catePurchaseIncludeTaxItem.Edit.Appearance.BackColor = Color.Transparent


        Dim autoWeightItem As New DevExpress.XtraBars.BarEditItem
        autoWeightItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        autoWeightItem.EditValue = False
        autoWeightItem.EditWidth = 110
        Dim autoWeightEdit As New RepositoryItemCheckEdit()
        autoWeightEdit.GlyphAlignment = HorzAlignment.Default
        autoWeightEdit.Caption = "Is Auto Weight"
        autoWeightEdit.AllowFocused = False
        autoWeightItem.Edit = autoWeightEdit

        MenuUnCheckAll = autoWeightItem


        autoWeightItem.Edit.Appearance.BackColor = Color.Transparent


        Dim sellIncludeTaxItem As New DevExpress.XtraBars.BarEditItem
        sellIncludeTaxItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        sellIncludeTaxItem.EditValue = False
        sellIncludeTaxItem.EditWidth = 110
        Dim sellIncludeTaxEdit As New RepositoryItemCheckEdit()
        sellIncludeTaxEdit.GlyphAlignment = HorzAlignment.Default
        sellIncludeTaxEdit.Caption = "Is Sell Include Tax"
        sellIncludeTaxEdit.AllowFocused = False
        sellIncludeTaxItem.Edit = sellIncludeTaxEdit

        MenuCheckBySaleTax = sellIncludeTaxItem


        sellIncludeTaxItem.Edit.Appearance.BackColor = Color.Transparent


        Dim purchaseIncludeTaxItem As New DevExpress.XtraBars.BarEditItem
        purchaseIncludeTaxItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        purchaseIncludeTaxItem.EditValue = False
        purchaseIncludeTaxItem.EditWidth = 110
        Dim purchaseIncludeTaxEdit As New RepositoryItemCheckEdit()
        purchaseIncludeTaxEdit.GlyphAlignment = HorzAlignment.Default
        purchaseIncludeTaxEdit.Caption = "Is Purchase Include Tax"
        purchaseIncludeTaxEdit.AllowFocused = False
        purchaseIncludeTaxItem.Edit = purchaseIncludeTaxEdit

        MenuCheckByPurchaseTax = purchaseIncludeTaxItem


        purchaseIncludeTaxItem.Edit.Appearance.BackColor = Color.Transparent

        ' opt is given five items: the three View toggles and the two Category items whose events
        ' it handles. catePurchaseIncludeTaxItem is not among them.
        opt.WeightByDefault = fixedGroupTopItem : opt.ShowFooter = showFooterItem : opt.DDetailsByPixel = smoothScrollingItem : opt.AllAskWeight = cateAutoWeightItem : opt.AllSellIncludeTax = cateSellIncludeTaxItem
        Dim includeTaxgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Include Tax") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The Include Tax group shows the three item-level toggles held in form fields, while the
        ' Category group holds the three category-level ones.
        includeTaxgroup.ItemLinks.AddRange(New BarItem() {sellIncludeTaxItem, purchaseIncludeTaxItem, autoWeightItem})

        Dim CategoryGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Category") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        CategoryGroup.ItemLinks.AddRange(New BarItem() {cateSellIncludeTaxItem, catePurchaseIncludeTaxItem, cateAutoWeightItem})

        ' Groups appear left to right in this array's order, which differs from the order they
        ' were built; for example, Action comes before Production and Refresh.
        myCustomPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {newgroup, deletegroup, Editgroup, exportgroup, actiongroup, Producitongroup, refreashgroup, viewgroup, additionalgroup, includeTaxgroup, CategoryGroup})
        ' The category is added to the ribbon only after its page is fully populated.
        Startup.RibbonControl1.PageCategories.Add(category)
    End Sub


    ''' <summary>
    ''' Task.Run only moves the start onto the thread pool, and Invoke then marshals the body back
    ''' to the control's UI thread. The fill itself therefore runs on the UI thread, after refresh
    ''' has already returned to its caller.
    ''' </summary>
    Public Sub refresh()
        Task.Run(Sub()
                     Invoke(Sub()
                                Try
                                    ' The XpoProvider=MSSqlServer prefix tells the DevExpress data
                                    ' source which provider to use with the stored SQL Server
                                    ' connection string. The string is reassigned on every
                                    ' refresh.
                                    SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                    ' Sets the first parameter of the first query to the current
                                    ' company code before each fill; the query must have at least
                                    ' one parameter.
                                    SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
                                    SqlDataSource1.Fill()
                                Catch ex As Exception
                                    ' A failure in the connection, the parameter or the fill is
                                    ' reported in a message box rather than rethrown to the
                                    ' caller.
                                    MessageBox.Show(ex.Message)
                                End Try

                            End Sub)
                 End Sub)

    End Sub
    Private Sub frmManageItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Invoke waits for the UI thread, which is busy running this handler, so the queued block
        ' cannot start until Load returns. OfficeBarPicking below therefore runs before the ribbon
        ' page is built.
        Task.Run(Sub()
                     Invoke(Sub()
                                Try
                                    ' Grouping starts with fixed groups off and groups collapsed,
                                    ' and the Fixed Group Top toggle starts unchecked to match.
                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                    GridView1.OptionsBehavior.AutoExpandAllGroups = False
                                    CreateOwnPage(New String() {"Item", "ctritemmanage"}, Color.FromArgb(203, 228, 86), New String() {"Item", "pageitems"})
                                    ApplyingNavBars()
                                    ' refresh queues its own pool task, whose Invoke must wait for
                                    ' this block to finish. The data fill therefore happens after
                                    ' StopAnimation in the Finally.
                                    refresh()

                                Catch ex As Exception
                                    ' An exception here, such as a missing ribbon image, skips
                                    ' ApplyingNavBars and refresh, so no data is loaded.
                                    MessageBox.Show(ex.Message)
                                Finally
                                    ' This runs whether setup succeeded or failed, so the
                                    ' animation is stopped in both cases.
                                    GlobalModule.StopAnimation()
                                End Try

                            End Sub)
                 End Sub)


        GlobalModule.OfficeBarPicking(Me.OfficeNavigationBar1)

    End Sub

End Class
