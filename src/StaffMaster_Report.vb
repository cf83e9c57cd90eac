' Shows the rows of a database query in a grid and gives that grid its own ribbon category,
' captioned "Staff", plus a side navigation bar for grouping and sorting. Rows come into
' SqlDataSource2 in refresh, with _CompanyCode as the first query parameter, and GridView1 shows
' them. Ribbon buttons, ribbon check boxes and navigation links all act on that one grid view. The
' Load handler runs the setup in a fixed order on the UI thread and ends by calling StopAnimation.
' Clearing sort, grouping or filter also reloads the data.
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar

Public Class StaffMaster_Report
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Builds a ribbon category and one page from caption/name pairs, where index 0 is the caption
    ''' and index 1 is the name. If a category with the same name is already on the ribbon, it is
    ''' removed first, so opening the form again does not stack duplicate categories. The method
    ''' ends by adding the category and selecting its page.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()
        Dim temppagecategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
           .AutoStretchPageHeaders = True,
           .Name = CategoryCaptionAndName(1)}
        Dim temppage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {
            .Name = PageCaptionAndName(1)}

        ' Categories are matched by Name, not caption, so the name passed in at index 1 is what
        ' must stay unique.
        For Each RibbonPageCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If RibbonPageCategory.Name = temppagecategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(RibbonPageCategory)
                Startup.RibbonControl1.Pages.Remove(temppage)
                ' The loop stops right after the removal, so enumeration does not go on over a
                ' collection that has just changed.
                Exit For
            End If
        Next


        temppagecategory.Pages.Add(temppage)

        ' Each bar item takes its Id from the ribbon manager's GetNewItemId, so ids do not clash
        ' with items the ribbon already holds.
        Dim PrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler PrintBarButtonItem.ItemClick, AddressOf PrintBarButtonItem_ItemClick

        Dim ExportbarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {
           .Glyph = New Bitmap("Images\SaveHollow.png")}

        Dim Exportmenu = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {
           .AllowStubGlyph = DefaultBoolean.True,
           .Id = Startup.RibbonControl1.Manager.GetNewItemId()
           }

        ' With a DropDown button style and ActAsDropDown set to False, a click on the main part of
        ' the button raises ItemClick, which opens the print preview.
        Dim PreviewPrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem() With {
            .Caption = "Report",
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png"),
            .ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown,
            .ActAsDropDown = False}
        AddHandler PreviewPrintBarButtonItem.ItemClick, AddressOf PreviewPrintBarButtonItem_ItemClick

        Dim BackPrintPopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)

        Dim SPrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler SPrintBarButtonItem.ItemClick, AddressOf SPrintBarButtonItem_ItemClick


        Dim SExportbarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {
         .Glyph = New Bitmap("Images\SaveHollow.png")}

        Dim SExportmenu = New DevExpress.XtraBars.BarButtonItem With {
           .Caption = "PDF",
           .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
           .AllowStubGlyph = DefaultBoolean.True}


        SExportbarSubItem.AddItems(New BarButtonItem() {SExportmenu})

        BackPrintPopupMenu.ItemLinks.AddRange(New BarItem() {SPrintBarButtonItem})
        ExportbarSubItem.AddItems(New BarButtonItem() {Exportmenu})

        Dim HomeActionRibbonPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {
                .ShowCaptionButton = False,
                 .AllowTextClipping = False}

        ' The Action group holds only the preview button.
        HomeActionRibbonPageGroup.ItemLinks.AddRange(New BarItem() {
                                                               PreviewPrintBarButtonItem})


        Dim RefreshBarbtns As New DevExpress.XtraBars.BarButtonItem With {
              .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
              .Caption = "Refresh",
              .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}

        Dim RefrshRibbonPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {
                .ShowCaptionButton = False,
                 .AllowTextClipping = False}

        RefrshRibbonPageGroup.ItemLinks.AddRange(New BarItem() {
                                                               RefreshBarbtns})

        AddHandler RefreshBarbtns.ItemClick, AddressOf RefreshBarbtns_ItemClick

        Dim ClearSort = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {
            .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png"),
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler ClearSort.ItemClick, AddressOf ClearSort_ItemClick

        Dim ClearGroup = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {
            .Glyph = ImageCollection1.Images("GroupItems.png"),
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick

        Dim ClearFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {
            .Glyph = ImageCollection1.Images("FilterClear.png"),
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler ClearFilter.ItemClick, AddressOf ClearFilter_ItemClick

        Dim Additionalgrp As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {
              .ShowCaptionButton = False,
               .AllowTextClipping = False}
        Additionalgrp.ItemLinks.AddRange(New BarItem() {
                                                         ClearGroup, ClearSort, ClearFilter})

        ' Each View option is a BarEditItem that hosts a check edit repository item. Its EditValue
        ' sets the initial tick, and the handler reacts only when the value changes after that.
        Dim beiFixedGroupTop = New DevExpress.XtraBars.BarEditItem With {
          .EditValue = True,
          .EditWidth = 110,
          .Id = Startup.RibbonControl1.Manager.GetNewItemId
        }
        Dim ctrlFixedGroupTop = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
            .GlyphAlignment = HorzAlignment.Default,
            .Caption = "Fixed Group Top",
            .AllowFocused = False
        }


        beiFixedGroupTop.Edit = ctrlFixedGroupTop
        beiFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent

        ' The handler reads the new value from the in-place editor that raised the event (sender)
        ' and turns the boolean into a DefaultBoolean for AllowFixedGroups.
        AddHandler beiFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub

        Dim beiShowFooter = New DevExpress.XtraBars.BarEditItem With {
          .EditValue = False,
          .EditWidth = 110,
          .Id = Startup.RibbonControl1.Manager.GetNewItemId
        }
        Dim ctrlShowFooter = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
            .GlyphAlignment = HorzAlignment.Default,
            .Caption = "Show Footer",
            .AllowFocused = False
        }


        beiShowFooter.Edit = ctrlShowFooter
        beiShowFooter.Edit.Appearance.BackColor = Color.Transparent

        ' Maps the tick straight onto ShowFooter, so the footer is visible only while the box is
        ' checked.
        AddHandler beiShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                             If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                 GridView1.OptionsView.ShowFooter = True
                                                             Else
                                                                 GridView1.OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub

        Dim beiSmoothScrolling = New DevExpress.XtraBars.BarEditItem With {
         .EditValue = True,
         .EditWidth = 110,
         .Id = Startup.RibbonControl1.Manager.GetNewItemId
        }
        Dim ctrlSmoothScrolling = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {
           .GlyphAlignment = HorzAlignment.Default,
           .Caption = "Smooth Scrolling",
           .AllowFocused = False
       }

        beiSmoothScrolling.Edit = ctrlSmoothScrolling
        beiSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent

        ' This handler reads the bar item's EditValue rather than the sender. When that value is
        ' False, pixel scrolling is turned on; otherwise it is turned off.
        AddHandler beiSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                  If beiSmoothScrolling.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub

        Dim View As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {
         .ShowCaptionButton = False,
          .AllowTextClipping = False}
        View.ItemLinks.AddRange(New BarItem() {
                                                          beiShowFooter, beiFixedGroupTop, beiSmoothScrolling})

        ' The Notify group has a caption button whose click opens the mail/SMS settings popup
        ' built in popupDropDown_ListItemClick.
        Dim popupDropDown As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True,
                                                                                            .AllowTextClipping = False}
        AddHandler popupDropDown.CaptionButtonClick, AddressOf popupDropDown_ListItemClick
        ' Groups appear on the page in this order: Action, Refresh, View, Additional.
        temppage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {HomeActionRibbonPageGroup, RefrshRibbonPageGroup, View, Additionalgrp})

        ' The category is added to the ribbon before its page is selected, so the page belongs to
        ' the ribbon at the moment it becomes the selected page.
        Startup.RibbonControl1.PageCategories.Add(temppagecategory)
        Startup.RibbonControl1.SelectedPage = temppage

    End Sub

    ''' <summary>
    ''' Reloads the grid's data. The "XpoProvider=MSSqlServer;" prefix tells the DevExpress data
    ''' source which provider to use with the stored connection string, and _CompanyCode is bound to
    ''' the first parameter of the first query before Fill runs it.
    ''' </summary>
    Public Sub refresh()
        Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' Task.Run only schedules the work, and Invoke marshals it back onto the UI thread, so every
    ''' control change below runs on the UI thread after Load has been queued. The order matters:
    ''' the grid is configured first, then the ribbon is built, then ApplyingNavBars reads
    ''' GridView1.Columns, and only then is data loaded and the animation stopped.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Task.Run(New Action(Sub()
                                Invoke(Sub()
                                           GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                           ' Category caption "Staff" and name "ctrStaff", tinted
                                           ' RGB (146, 200, 152), with a page captioned "Staff"
                                           ' and named "pagesforStaff".
                                           CreateOwnPage({"Staff", "ctrStaff"}, Color.FromArgb(146, 200, 152), {"Staff", "pagesforStaff"})
                                           ApplyingNavBars()
                                           Call refresh()
                                           StopAnimation()
                                       End Sub)
                            End Sub))
    End Sub
    ''' <summary>
    ''' Builds three navigation groups and one item per grid column, captioned with the column's
    ''' FieldName. NavBarControl1_LinkClicked later uses that caption to look the column up again,
    ''' so the item caption works as the column key.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim Groupnav = NavBarControl1.Groups.Add()
        ' The captions "Group", "Sort (A-Z)" and "Sort (Z-A)" are compared literally in
        ' NavBarControl1_LinkClicked, so any change here must be made there too.
        Groupnav.Caption = "Group"
        Groupnav.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim SortAZnav = NavBarControl1.Groups.Add()
        SortAZnav.Caption = "Sort (A-Z)"
        SortAZnav.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim SortZAnav = NavBarControl1.Groups.Add()
        SortZAnav.Caption = "Sort (Z-A)"
        SortZAnav.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each col As GridColumn In GridView1.Columns
            Dim newItemL = NavBarControl1.Items.Add()
            newItemL.Caption = col.FieldName
            ' The type name is compared as a string, so only columns whose type is exactly
            ' System.DateTime get the clock icon.
            If col.ColumnType.ToString = "System.DateTime" Then
                newItemL.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            ' The field name is lowered before matching, so the cases are written in lower case.
            ' That keeps the ID and company code columns out of the three lists.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    ' One item is linked into all three groups, so a single item per column serves
                    ' every action. Which action runs depends on the group that is active when the
                    ' link is clicked.
                    SortAZnav.ItemLinks.Add(newItemL)
                    SortZAnav.ItemLinks.Add(newItemL)
                    Groupnav.ItemLinks.Add(newItemL)
            End Select
        Next

        NavBarControl1.Groups.Add(Groupnav)
        NavBarControl1.Groups.Add(SortAZnav)
        NavBarControl1.Groups.Add(SortZAnav)
    End Sub
    ''' <summary>
    ''' Example: with "Sort (A-Z)" active, a click on the link captioned "Name" runs
    ''' GridView1.Columns("Name").SortOrder = Ascending. If the active group's caption matches none
    ''' of the three, nothing happens.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 places the clicked column at the outermost grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = ColumnSortOrder.Descending
        End If
    End Sub
    ''' <summary>
    ''' A new popup menu with two entries is built on every caption-button click and shown at the
    ''' current mouse position. Mail Setting calls Child(Email_Manager, False), and SMS Setting
    ''' calls RibbonClass.SMSMMANAGER().
    ''' </summary>
    Private Sub popupDropDown_ListItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        Dim BackPrintPopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim MailSetting = New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DefaultBoolean.True,
                                                                        .Caption = "Mail Setting"}
        Dim SMSsetting = New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DefaultBoolean.True,
                                                                       .Caption = "SMS Setting"}
        AddHandler SMSsetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        AddHandler MailSetting.ItemClick, Sub() Child(Email_Manager, False)
        BackPrintPopupMenu.AddItem(MailSetting)
        BackPrintPopupMenu.AddItem(SMSsetting)
        BackPrintPopupMenu.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub PrintBarButtonItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    ''' <summary>
    ''' Opens the DevExpress print preview for the grid view as it currently looks, including its
    ''' grouping, sorting and filter.
    ''' </summary>
    Private Sub PreviewPrintBarButtonItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub


    Private Sub SPrintBarButtonItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    'Refress
    Private Sub RefreshBarbtns_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Call refresh()
    End Sub

    'Clear Grouping

    Private Sub ClearSort_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub

    ''' <summary>
    ''' Ungroups every column before the data is reloaded.
    ''' </summary>
    Private Sub ClearGroup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub


    Private Sub ClearFilter_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Setting the filter string to empty removes the active filter, so all loaded rows are
        ' shown after the reload.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
End Class
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
