' Builds a contextual ribbon page for a purchase item-wise report screen and drives a grid bound
' to an SQL data source filtered by company code and a date range. On load the dates are set to
' today, CreateOwnPage replaces any earlier ribbon category of the same name and wires its buttons
' to grid actions, refresh, Excel export and Reporting, and refresh then fills the data source.
' refresh is the single path that re-queries: the refresh button, the search button and the clear
' sort, group and filter buttons all go through it. Reporting builds a printable report from the
' same company code and dates and sends it to a file export, a printer or a mail form. Most errors
' are appended to a log file under the startup folder rather than raised.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI

''' <summary>
''' GridView1, the two date editors, SqlDataSource1 and the company code are shared state: the
''' ribbon handlers, refresh and Reporting all read them directly instead of receiving them as
''' arguments.
''' </summary>
Public Class Purchase_ItemWise_Report

    ''' <summary>
    ''' Both string arrays hold the caption at index 0 and the control name at index 1. The category
    ''' name is the key used to find and drop an earlier copy, so calling this again with the same
    ''' name replaces the category instead of adding a second one.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        ' The third constructor argument makes the category visible, and AutoStretchPageHeaders
        ' lets its page headers widen to fill the category caption.
        Dim RibbonPage_Category As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim RibbonPage_Category_Ribbon_Page_One As RibbonPage = New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        Dim RibbonPage_Category_Ribbon_Page_Group_Action As RibbonPageGroup
        Dim RibbonPage_Category_Ribbon_Page_Group_Refresh As RibbonPageGroup
        Dim RibbonPage_Category_Ribbon_Page_Group_ExportExcel As RibbonPageGroup
        Dim RibbonPage_Category_Ribbon_Page_Group_ExportExcel_ExportExcel As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Additional_ClearSort As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Additional_ClearGroup As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Additional_ClearFilter As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Additional As RibbonPageGroup
        Dim RibbonPage_Category_Ribbon_Page_Group_View_FixedGroupTop As BarEditItem
        Dim RibbonPage_Category_Ribbon_Page_Group_View_ShowFooter As BarEditItem
        Dim RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling As BarEditItem
        Dim RibbonPage_Category_Ribbon_Page_Group_View As RibbonPageGroup
        Dim RibbonPage_Category_Ribbon_Page_Group_Mail_Sub As BarSubItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_OnlyReceipt As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_ReceiptAndMessage As BarButtonItem
        Dim RibbonPage_Category_Ribbon_Page_Group_Mail As RibbonPageGroup
        ' handling the case, where the page category already exists 
        For Each rpc As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            ' Matches on Name, not caption, and stops at the first match, so each call removes at
            ' most one earlier category.
            If rpc.Name = RibbonPage_Category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(rpc)
                Exit For
            End If
        Next


        ' Add Page(s) to the Category
        RibbonPage_Category.Pages.Add(RibbonPage_Category_Ribbon_Page_One)

        'Add Button To Ribbon Bar
        Dim Ribbon_Page_Group_Action_Sub_Popup_Quick_Print As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler Ribbon_Page_Group_Action_Sub_Popup_Quick_Print.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                                 GridView1.Print()
                                                                             End Sub
        Dim Ribbon_Page_Group_Action_Sub_Popup_Export_To As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim Ribbon_Page_Group_Action_Sub_Popup_Export_To_PDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        ' This is the only item placed in the Action group. It opens the grid's own print preview,
        ' not the Rpt_PurchaseItemWise report that Reporting builds, and ActAsDropDown False makes
        ' a click raise ItemClick.
        Dim Ribbon_Page_Group_Action_Report As New BarButtonItem() With {.Caption = "Report", .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png"), .ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown, .ActAsDropDown = False}
        AddHandler Ribbon_Page_Group_Action_Report.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) GridView1.ShowPrintPreview()


        Dim Ribbon_Page_Group_Action_DropDown As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)

        Dim Ribbon_Page_Group_Action_DropDown_Quick_Print As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler Ribbon_Page_Group_Action_DropDown_Quick_Print.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                                GridView1.Print()
                                                                            End Sub

        Dim Ribbon_Page_Group_Action_DropDown_Export_To As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim Ribbon_Page_Group_Action_DropDown_Export_To_PDF As New BarButtonItem() With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        Ribbon_Page_Group_Action_DropDown_Export_To.AddItems(New BarButtonItem() {Ribbon_Page_Group_Action_DropDown_Export_To_PDF})

        Ribbon_Page_Group_Action_DropDown.ItemLinks.AddRange(New BarItem() {Ribbon_Page_Group_Action_DropDown_Quick_Print})

        Ribbon_Page_Group_Action_Sub_Popup_Export_To.AddItems(New BarButtonItem() {Ribbon_Page_Group_Action_Sub_Popup_Export_To_PDF})

        'ACTION
        RibbonPage_Category_Ribbon_Page_Group_Action = New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPage_Category_Ribbon_Page_Group_Action.ItemLinks.AddRange(New BarItem() {Ribbon_Page_Group_Action_Report})


        'REFRESH
        Dim EI_REFRESH As BarButtonItem = New BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        RibbonPage_Category_Ribbon_Page_Group_Refresh = New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPage_Category_Ribbon_Page_Group_Refresh.ItemLinks.AddRange(New BarItem() {EI_REFRESH})
        ' Refresh re-runs the query with whatever dates are currently in the two editors.
        AddHandler EI_REFRESH.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) refresh()

        'Add Export To Excel
        RibbonPage_Category_Ribbon_Page_Group_ExportExcel = New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPage_Category_Ribbon_Page_Group_ExportExcel_ExportExcel = New BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        ' The Excel export works from GridView1, so the file reflects the view rather than the raw
        ' query result.
        AddHandler RibbonPage_Category_Ribbon_Page_Group_ExportExcel_ExportExcel.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) ExporttoItem()
        RibbonPage_Category_Ribbon_Page_Group_ExportExcel.ItemLinks.AddRange(New BarItem() {RibbonPage_Category_Ribbon_Page_Group_ExportExcel_ExportExcel})
        'clear
        RibbonPage_Category_Ribbon_Page_Group_Additional_ClearSort = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Additional_ClearSort.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                                             GridView1.ClearSorting()
                                                                                             refresh()
                                                                                         End Sub
        RibbonPage_Category_Ribbon_Page_Group_Additional_ClearGroup = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Additional_ClearGroup.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                                              GridView1.ClearGrouping()
                                                                                              refresh()
                                                                                          End Sub
        RibbonPage_Category_Ribbon_Page_Group_Additional_ClearFilter = New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Additional_ClearFilter.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                                               GridView1.ActiveFilterString = ""
                                                                                               refresh()
                                                                                           End Sub
        RibbonPage_Category_Ribbon_Page_Group_Additional = New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPage_Category_Ribbon_Page_Group_Additional.ItemLinks.AddRange(New BarItem() {RibbonPage_Category_Ribbon_Page_Group_Additional_ClearGroup, RibbonPage_Category_Ribbon_Page_Group_Additional_ClearSort, RibbonPage_Category_Ribbon_Page_Group_Additional_ClearFilter})

        RibbonPage_Category_Ribbon_Page_Group_View_FixedGroupTop = New BarEditItem() With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}}
        RibbonPage_Category_Ribbon_Page_Group_View_FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        ' Starts False, as the grid starts with fixed groups off; the editor's new value True turns
        ' them on.
        AddHandler RibbonPage_Category_Ribbon_Page_Group_View_FixedGroupTop.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                                                                       ' CBool on the sender editor's EditValue maps the
                                                                                                       ' check state onto the grid's DefaultBoolean option:
                                                                                                       ' checked turns fixed groups on, unchecked turns
                                                                                                       ' them off.
                                                                                                       If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                                                       Else
                                                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                                                       End If
                                                                                                   End Sub
        ' This starts as True while the designer turns the grid footer on, which matches the
        ' editor's new value read below where True means the footer is shown.
        RibbonPage_Category_Ribbon_Page_Group_View_ShowFooter = New BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}}
        RibbonPage_Category_Ribbon_Page_Group_View_ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler RibbonPage_Category_Ribbon_Page_Group_View_ShowFooter.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                                                                    If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                                        GridView1.OptionsView.ShowFooter = True
                                                                                                    Else
                                                                                                        GridView1.OptionsView.ShowFooter = False
                                                                                                    End If
                                                                                                End Sub
        RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling = New BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}}
        RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                                                                         If RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling.EditValue = False Then
                                                                                                             GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                                                         Else
                                                                                                             GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                                                         End If
                                                                                                     End Sub
        RibbonPage_Category_Ribbon_Page_Group_View = New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        RibbonPage_Category_Ribbon_Page_Group_View.ItemLinks.AddRange(New BarItem() {RibbonPage_Category_Ribbon_Page_Group_View_ShowFooter, RibbonPage_Category_Ribbon_Page_Group_View_FixedGroupTop, RibbonPage_Category_Ribbon_Page_Group_View_SmoothScrolling})

        'mail group
        Dim Ribbon_Page_Group_Export_Excel = New BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Send" & vbNewLine & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler Ribbon_Page_Group_Export_Excel.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Reporting(JalteNix.Reporting.SMS)
        RibbonPage_Category_Ribbon_Page_Group_Mail_Sub = New BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
        ' AllowHtmlText renders the caption as a larger title line over a gray description line.
        ' The NoWrap settings further down keep each line unbroken inside the menu.
        RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_OnlyReceipt = New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_OnlyReceipt.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Reporting(JalteNix.Reporting.MAIL_RECEIPT)
        RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_ReceiptAndMessage = New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_ReceiptAndMessage.ItemClick, Sub(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
        CType(RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_OnlyReceipt, BarItem).ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        CType(RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_ReceiptAndMessage, BarItem).ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        ' This is the only group with its caption button shown; that button opens the mail and SMS
        ' settings menu built in the handler below.
        RibbonPage_Category_Ribbon_Page_Group_Mail = New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        Dim dropdownmenu As PopupMenu = Nothing
        AddHandler RibbonPage_Category_Ribbon_Page_Group_Mail.CaptionButtonClick, Sub(ByVal sender As Object, ByVal e As RibbonPageGroupEventArgs)
                                                                                      ' The menu and its buttons are built on the first
                                                                                      ' click, reused after that, and shown at the current
                                                                                      ' mouse position.
                                                                                      If dropdownmenu IsNot Nothing Then dropdownmenu.ShowPopup(Control.MousePosition) : Return
                                                                                      ' dropdownmenu is a local captured by this lambda,
                                                                                      ' so it persists across clicks of this caption
                                                                                      ' button. Each new CreateOwnPage call creates a
                                                                                      ' fresh variable and therefore a fresh menu.
                                                                                      dropdownmenu = New PopupMenu(Startup.RibbonControl1.Manager)
                                                                                      Dim setting_mail_button As New BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                                                      Dim setting_sms_button As New BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                                                      AddHandler setting_sms_button.ItemClick, Sub(ByVal sender2 As Object, ByVal e2 As ItemClickEventArgs) RibbonClass.SMSMMANAGER()
                                                                                      ' Mail Setting opens Email_Manager through Child
                                                                                      ' with False, and SMS Setting calls
                                                                                      ' RibbonClass.SMSMMANAGER.
                                                                                      AddHandler setting_mail_button.ItemClick, Sub(ByVal sender1 As Object, ByVal e1 As ItemClickEventArgs) Child(Email_Manager, False)

                                                                                      dropdownmenu.AddItem(setting_mail_button)
                                                                                      dropdownmenu.AddItem(setting_sms_button)
                                                                                      dropdownmenu.ShowPopup(Control.MousePosition)
                                                                                  End Sub

        ' The Mail sub-menu holds the receipt-with-message item. Clicking it exports the report as
        ' a PDF into memory and opens the mail form.
        RibbonPage_Category_Ribbon_Page_Group_Mail_Sub.AddItems(New BarButtonItem() {RibbonPage_Category_Ribbon_Page_Group_Mail_Sub_Send_Message_Bottom_ReceiptAndMessage})
        RibbonPage_Category_Ribbon_Page_Group_Mail.ItemLinks.AddRange(New BarItem() {RibbonPage_Category_Ribbon_Page_Group_Mail_Sub})


        ' The array order is the left-to-right order of the groups on the page, so View appears
        ' before Additional and Notify comes last.
        RibbonPage_Category_Ribbon_Page_One.Groups.AddRange(New RibbonPageGroup() {RibbonPage_Category_Ribbon_Page_Group_Action, RibbonPage_Category_Ribbon_Page_Group_Refresh, RibbonPage_Category_Ribbon_Page_Group_ExportExcel, RibbonPage_Category_Ribbon_Page_Group_View, RibbonPage_Category_Ribbon_Page_Group_Additional, RibbonPage_Category_Ribbon_Page_Group_Mail})
        ' Add Category to RibbonControl
        Startup.RibbonControl1.PageCategories.Add(RibbonPage_Category)
        Startup.RibbonControl1.SelectedPage = RibbonPage_Category_Ribbon_Page_One
    End Sub
    ''' <summary>
    ''' Runs a report action for the given mode. It always returns Nothing, and the ribbon handlers
    ''' ignore the result. Errors are shown to the user and appended to the log file.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        Try

            ' The focused row's Item_Code gates every mode: CInt converts the cell value, and work
            ' proceeds only when the result is above 0. A value that cannot convert, such as
            ' DBNull, throws and lands in the Catch, which shows the exception message instead.
            If CInt(CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Item_Code")) > 0 Then
                WaitStart()

                Dim REPORTCOMMAND As DevExpress.XtraReports.UI.XtraReport
                If Mode <> JalteNix.Reporting.SMS Then
                    ' The report gets the company code and the two dates, the same values refresh
                    ' feeds to the query. It receives nothing from the focused row, which serves
                    ' only as the gate above.
                    REPORTCOMMAND = New Rpt_PurchaseItemWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                ' WaitStop runs before the Select, so the wait indicator covers report
                ' construction only and is already closed when save dialogs, printing or the mail
                ' form appear.
                WaitStop()

                Select Case Mode
                    Case JalteNix.Reporting.CSV
                        ' SaveFile receives the mode name and a default name made of today's short
                        ' date string followed by the mode name, for example the date then "CSV".
                        ' The export then writes to the returned path, and a yes to the question
                        ' opens that location.
                        Dim savePath = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString) : REPORTCOMMAND.ExportToCsv(savePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper() + "?") Then Process.Start(IO.Path.GetDirectoryName(savePath), IO.Path.GetFileName(savePath))
                    ' IMAGE, PDF and WEBPAGE repeat the CSV steps exactly, differing only in the
                    ' export call: ExportToImage, ExportToPdf or ExportToHtml.
                    Case JalteNix.Reporting.IMAGE
                        Dim savePath = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString) : REPORTCOMMAND.ExportToImage(savePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper() + "?") Then Process.Start(IO.Path.GetDirectoryName(savePath), IO.Path.GetFileName(savePath))
                    Case JalteNix.Reporting.PDF
                        Dim savePath = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString) : REPORTCOMMAND.ExportToPdf(savePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper() + "?") Then Process.Start(IO.Path.GetDirectoryName(savePath), IO.Path.GetFileName(savePath))
                    Case JalteNix.Reporting.WEBPAGE
                        Dim savePath = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString) : REPORTCOMMAND.ExportToHtml(savePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper() + "?") Then Process.Start(IO.Path.GetDirectoryName(savePath), IO.Path.GetFileName(savePath))
                    ' Both print modes wrap the report in a ReportPrintTool. QUICKPRINT prints
                    ' without showing anything, while PRINTSHOW opens a modal preview dialog.
                    Case JalteNix.Reporting.QUICKPRINT
                        Dim printTool As New ReportPrintTool(REPORTCOMMAND)
                        printTool.Print()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim printTool As New ReportPrintTool(REPORTCOMMAND)
                        printTool.ShowPreviewDialog()
                    Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF goes into memory rather than to a file. The stream is rewound to
                        ' position 0 because writing leaves it at the end; without the Seek, the
                        ' receiving form would start reading past the data.
                        Dim reportStream As New MemoryStream() : REPORTCOMMAND.ExportToPdf(reportStream) : reportStream.Seek(0, SeekOrigin.Begin)
                        ' The mail form gets the same company code and dates plus the stream in
                        ' email mode. The stream is not disposed here, so the form keeps using it
                        ' after this method returns.
                        Child(New frmPurchaseItemwiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, reportStream), False)
                End Select
            Else
                ' Reached when the focused Item_Code converts to 0 or less.
                Msg("Please select one row after do action")

            End If
        Catch ex As Exception
            ' WaitStop is repeated here because an exception while building the report skips the
            ' WaitStop inside the Try. The user sees the message, and the full exception text goes
            ' to Setting\log.txt under the "Sale Invoice" heading.
            WaitStop()
            Msg(ex.Message)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Exports the grid view to an .xls file the user picks, and does nothing when the grid has no
    ''' rows. The default name ends in a dd_MM_yyyyhh_mm timestamp where hh is the 12-hour clock, so
    ''' 14:30 and 02:30 on the same day both end in "02_30".
    ''' </summary>
    Private Sub ExporttoItem()

        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseItemRpt"
                SaveFileDialog1.FileName = "ExportToPurchaseItemRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                    ' The open-file prompt below follows any OK from the dialog, whether or not
                    ' this check passed.
                    If SaveFileDialog1.FileName.Length > 0 Then

                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())

                    End If
                    Dim b As DialogResult = MessageBox.Show("Do You Want To Open the File Now?", "Open File",
      MessageBoxButtons.YesNo,
                  MessageBoxIcon.Question)
                    ' With only Yes and No offered, the file opens only on Yes. Process.Start
                    ' hands the path to the shell, which picks the program registered for .xls.
                    If b <> DialogResult.No Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' Failures here are only logged, with no message shown to the user, unlike Reporting.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Re-runs the data source query with the current company code and dates. The connection string
    ''' is rebuilt on every call, with the XpoProvider prefix naming the SQL Server provider in
    ''' front of the stored connection string. Parameters are bound by position, so indices 0, 1 and
    ''' 2 must stay in the query's order of company code, start date and end date.
    ''' </summary>
    Public Sub refresh()
        'SET CONNECTION
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime

        ' Fill runs the query synchronously on the calling thread. Every caller in this class
        ' reaches it on the UI thread: the load body runs inside Invoke, and the rest are click
        ' handlers.
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Task.Run moves to a thread-pool thread only to call Invoke, which marshals the body
            ' straight back to the UI thread. The body can therefore run after Load has already
            ' returned.
            Task.Run(Sub() Invoke(Sub()
                                      Try
                                          ' Both dates start as today, so the first query covers a
                                          ' single day.
                                          DateEdit2.DateTime = Now.Date
                                          DateEdit1.DateTime = Now.Date

                                          ' The category name given here is the key for replacing
                                          ' an earlier copy, and the three numbers form the RGB
                                          ' color of the category tab.
                                          CreateOwnPage({"PurchaseItemWiseReport", "ctrPurchaseItemReport"}, Color.FromArgb(146, 200, 152), {"Purchase Item Wise Report", "pagesforPurchaseItemReport"})

                                          'SET CONNECTION
                                          refresh()
                                      Catch ex As Exception
                                          File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString)
                                      Finally
                                          ' Finally ensures StopAnimation runs even when building
                                          ' the ribbon or the first query throws.
                                          StopAnimation()
                                      End Try
                                  End Sub))
        Catch ex As Exception
            ' Exceptions inside the task body are caught by the inner Try, so this handler only
            ' sees errors raised while starting the task on this thread.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "PURCHASE ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Re-queries with whatever dates are now in the two editors. Any error is written to the log
    ''' file and is not shown to the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "PURCHASE ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
