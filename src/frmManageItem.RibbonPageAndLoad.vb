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
    ''' Both arrays are read at index 0 as the caption and index 1 as the name, so each needs at
    ''' least two elements or an IndexOutOfRangeException is thrown.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        Dim pages As DevExpress.XtraBars.Ribbon.RibbonPageCategory
        pages = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}


        Dim myCustomPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        For Each pag1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If pag1.Name = pages.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pag1)
                Startup.RibbonControl1.Pages.Remove(myCustomPage)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = myCustomPage
        pages.Pages.Add(myCustomPage)
        '_____________________________________________Manage ______________________________________________________

        Dim newentry As New DevExpress.XtraBars.BarButtonItem
        ' Each item takes its Id from the ribbon's manager so Ids stay unique across all ribbon
        ' items.
        newentry.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        newentry.Caption = "New Item"
        ' Relative image paths resolve against the current working directory; a missing file makes
        ' the Bitmap constructor throw and the rest of the page is not built.
        newentry.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler newentry.ItemClick, AddressOf AddNewItem
        ' ShowCaptionButton False hides the group's caption button; AllowTextClipping False keeps
        ' captions from being cut short.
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
        ' vbNewLine splits the caption over two lines under the large glyph.
        BarcodeSheet.Caption = "BarCode" & vbNewLine & "Sheet"
        ' Taken from ImageCollection1 by key rather than loaded from disk.
        BarcodeSheet.LargeGlyph = ImageCollection1.Images("barcode_32x32.png")
        AddHandler BarcodeSheet.ItemClick, AddressOf GenerateBarcode
        Dim Producitongroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Prodution") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Producitongroup.ItemLinks.AddRange(New BarItem() {BarcodeSheet})


        '_____________________________________action
        Dim editamoutn As New DevExpress.XtraBars.BarButtonItem
        editamoutn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        editamoutn.Caption = "Edit"
        editamoutn.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler editamoutn.ItemClick, AddressOf EditItem
        ' A button, not a group: with DropDown style and ActAsDropDown False, clicking the main
        ' part raises PrintPreviewItems while the arrow opens the popup menu.
        Dim printgroup As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        printgroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        printgroup.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        printgroup.ButtonStyle = BarButtonStyle.DropDown
        printgroup.ActAsDropDown = False

        AddHandler printgroup.ItemClick, AddressOf PrintPreviewItems


        Dim pm As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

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

        pm.ItemLinks.AddRange(New BarItem() {qprint})
        printgroup.DropDownControl = pm
        Dim actiongroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        actiongroup.ItemLinks.AddRange(New BarItem() {editamoutn, printgroup})

        '___________________________________________Additional

        Dim clrrowcol As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = New Bitmap("Images\SlicerClearFilter.png")}
        clrrowcol.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrrowcol.ItemClick, AddressOf ClearItemSorting
        Dim clrgrp As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = New Bitmap("Images\FilterReapply.png")}
        clrgrp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrgrp.ItemClick, AddressOf ClearItemGrouping

        Dim clrfil As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = New Bitmap("Images\AdvancedFilterDialog.png")}
        clrfil.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrfil.ItemClick, AddressOf ClearItemFilter
        Dim additionalgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        additionalgroup.ItemLinks.AddRange(New BarItem() {clrgrp, clrrowcol, clrfil})

        '__________________________________view
        Dim opt As New PopupOptions(Nothing) With {.db = Me}
        Dim fgt As New DevExpress.XtraBars.BarEditItem
        fgt.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        fgt.EditValue = False
        fgt.EditWidth = 110
        Dim repalfgt As New RepositoryItemCheckEdit()
        repalfgt.GlyphAlignment = HorzAlignment.Default
        repalfgt.Caption = "Fixed Group Top"
        repalfgt.AllowFocused = False
        fgt.Edit = repalfgt

        ' The view toggles subscribe to the repository editor, so their handlers get the in-place
        ' check editor as sender; the tax toggles below subscribe to the bar item instead.
        AddHandler fgt.Edit.EditValueChanged, AddressOf opt.WeightByDefault_EditValueChanged


        ' Transparent so the check editor shows the ribbon's own background.
        fgt.Edit.Appearance.BackColor = Color.Transparent


        Dim joint As New DevExpress.XtraBars.BarEditItem
        joint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        joint.EditValue = False
        joint.EditWidth = 110
        Dim repaljoint As New RepositoryItemCheckEdit()
        repaljoint.GlyphAlignment = HorzAlignment.Default
        repaljoint.Caption = "Show Footer"
        repaljoint.AllowFocused = False
        joint.Edit = repaljoint

        AddHandler joint.Edit.EditValueChanged, AddressOf opt.ShowFooter_EditValueChanged

        joint.Edit.Appearance.BackColor = Color.Transparent


        Dim sco As New DevExpress.XtraBars.BarEditItem
        sco.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        sco.EditValue = True
        sco.EditWidth = 110
        Dim repalipalSco As New RepositoryItemCheckEdit()
        repalipalSco.GlyphAlignment = HorzAlignment.Default
        repalipalSco.Caption = "Smooth Scrolling"
        repalipalSco.AllowFocused = False
        sco.Edit = repalipalSco

        AddHandler sco.Edit.EditValueChanged, AddressOf opt.DDetailsByPixel_EditValueChanged

        sco.Edit.Appearance.BackColor = Color.Transparent

        Dim viewgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' The order here sets display order: Show Footer, Fixed Group Top, then Smooth Scrolling.
        viewgroup.ItemLinks.AddRange(New BarItem() {joint, fgt, sco})

        '___________________________________________Include Tax


        Dim ict As New DevExpress.XtraBars.BarEditItem
        ict.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ict.EditValue = False
        ' Wider than the view toggles to fit the longer category captions.
        ict.EditWidth = 140
        Dim repalict As New RepositoryItemCheckEdit()
        repalict.GlyphAlignment = HorzAlignment.Default
        repalict.Caption = "Is CateAutoWeight"
        repalict.AllowFocused = False
        ict.Edit = repalict

        ' Raised by the bar item when its EditValue changes, so the handler receives the
        ' BarEditItem as sender.
        AddHandler ict.EditValueChanged, AddressOf opt.AllAskWeight_EditValueChanged


        ict.Edit.Appearance.BackColor = Color.Transparent


        Dim ico As New DevExpress.XtraBars.BarEditItem
        ico.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ico.EditValue = False
        ico.EditWidth = 150
        Dim repalico As New RepositoryItemCheckEdit()
        repalico.GlyphAlignment = HorzAlignment.Default
        repalico.Caption = "Is CateSellIncludeTax"
        repalico.AllowFocused = False
        ico.Edit = repalico

        AddHandler ico.EditValueChanged, AddressOf opt.AllSellIncludeTax_EditValueChanged

        ico.Edit.Appearance.BackColor = Color.Transparent


        Dim ictp As New DevExpress.XtraBars.BarEditItem
        ictp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ictp.EditValue = False
        ictp.EditWidth = 150
        Dim repalictp As New RepositoryItemCheckEdit()
        repalictp.GlyphAlignment = HorzAlignment.Default
        repalictp.Caption = "Is CatPurchaseIncludeTax"
        repalictp.AllowFocused = False
        ictp.Edit = repalictp

        MenuCheckBy = ictp

        ictp.Edit.Appearance.BackColor = Color.Transparent


        Dim ct As New DevExpress.XtraBars.BarEditItem
        ct.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ct.EditValue = False
        ct.EditWidth = 110
        Dim repalct As New RepositoryItemCheckEdit()
        repalct.GlyphAlignment = HorzAlignment.Default
        repalct.Caption = "Is Auto Weight"
        repalct.AllowFocused = False
        ct.Edit = repalct

        MenuUnCheckAll = ct


        ct.Edit.Appearance.BackColor = Color.Transparent


        Dim cit As New DevExpress.XtraBars.BarEditItem
        cit.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cit.EditValue = False
        cit.EditWidth = 110
        Dim repalict1 As New RepositoryItemCheckEdit()
        repalict1.GlyphAlignment = HorzAlignment.Default
        repalict1.Caption = "Is Sell Include Tax"
        repalict1.AllowFocused = False
        cit.Edit = repalict1

        MenuCheckBySaleTax = cit


        cit.Edit.Appearance.BackColor = Color.Transparent


        Dim cip As New DevExpress.XtraBars.BarEditItem
        cip.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        cip.EditValue = False
        cip.EditWidth = 110
        Dim repalict2 As New RepositoryItemCheckEdit()
        repalict2.GlyphAlignment = HorzAlignment.Default
        repalict2.Caption = "Is Purchase Include Tax"
        repalict2.AllowFocused = False
        cip.Edit = repalict2

        MenuCheckByPurchaseTax = cip


        cip.Edit.Appearance.BackColor = Color.Transparent

        opt.WeightByDefault = fgt : opt.ShowFooter = joint : opt.DDetailsByPixel = sco : opt.AllAskWeight = ict : opt.AllSellIncludeTax = ico
        Dim includeTaxgroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Include Tax") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ' Is Auto Weight sits with the item-level tax options, while the category-level toggles go
        ' in the group below.
        includeTaxgroup.ItemLinks.AddRange(New BarItem() {cit, cip, ct})

        Dim CategoryGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Category") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        CategoryGroup.ItemLinks.AddRange(New BarItem() {ico, ictp, ict})

        ' This array fixes the left-to-right order of groups on the page, independent of the order
        ' they were built in.
        myCustomPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {newgroup, deletegroup, Editgroup, exportgroup, actiongroup, Producitongroup, refreashgroup, viewgroup, additionalgroup, includeTaxgroup, CategoryGroup})
        ' Added last, after the page already holds all its groups.
        Startup.RibbonControl1.PageCategories.Add(pages)
    End Sub


    Public Sub refresh()
        ' Task.Run only starts the work off the caller; Invoke marshals the whole body back to the
        ' UI thread, so Fill still runs on the UI thread while the worker waits for it.
        Task.Run(Sub()
                     Invoke(Sub()
                                Try
                                    ' Rebuilt on every call, so a changed setting takes effect on the
                                    ' next refresh; the prefix selects the SQL Server provider for the
                                    ' data source.
                                    SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                    ' Assumes the first query has at least one parameter; it is set on
                                    ' every refresh, so the list follows whatever company code is
                                    ' current at that moment.
                                    SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
                                    SqlDataSource1.Fill()
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message)
                                End Try

                            End Sub)
                 End Sub)

    End Sub
    ''' <summary>
    ''' The body is queued through Task.Run and Invoke, so Load returns first and the
    ''' OfficeBarPicking call below runs before the grid options, the ribbon page and the data load.
    ''' </summary>
    Private Sub frmManageItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Task.Run(Sub()
                     Invoke(Sub()
                                Try
                                    ' Grid grouping options are set before the ribbon is built, so
                                    ' groups start unfixed and collapsed.
                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                    GridView1.OptionsBehavior.AutoExpandAllGroups = False
                                    ' Category named ctritemmanage and page named pageitems, both
                                    ' captioned Item.
                                    CreateOwnPage(New String() {"Item", "ctritemmanage"}, Color.FromArgb(203, 228, 86), New String() {"Item", "pageitems"})
                                    ApplyingNavBars()
                                    ' refresh queues its own Task.Run and Invoke, which cannot run
                                    ' until this UI callback returns, so StopAnimation below runs
                                    ' before the data source is filled.
                                    refresh()

                                Catch ex As Exception
                                    MessageBox.Show(ex.Message)
                                Finally
                                    GlobalModule.StopAnimation()
                                End Try

                            End Sub)
                 End Sub)


        GlobalModule.OfficeBarPicking(Me.OfficeNavigationBar1)

    End Sub

End Class
