' Provides the quotation list screen: a master grid of quotations filtered to the current company,
' a detail data source refilled for whichever quotation row has focus, and a ribbon page plus a
' nav bar that drive everything else. Load builds the grids, ribbon and nav bar on the UI thread
' and then fills the master list through refresh. Ribbon buttons route to small wrappers that
' either open a child form for the focused row, delete it, change grid sorting, grouping or
' filtering, or call Reporting with a mode that picks print, preview, export or notify.
' EditRecordID is the shared value that the edit and invoice paths set from the focused row before
' creating their child form, and most actions end by calling refresh so the list shows the result.
Imports System.IO
Imports System.Data.SqlClient

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid

Partial Public Class FrmQuotation
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Opens the quotation form for the focused row in the given mode, and does nothing when
    ''' CheckRow reports no usable row. EditRecordID is assigned before the form is constructed, so
    ''' it already holds the row id while the form is being created; the list is re-filled once
    ''' Child returns.
    ''' </summary>
    Function EditRecord(ByVal action As Mode)

        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)

            Child(New Frm_Quotation(action), False)

            refresh()
        End If


    End Function
    ''' <summary>
    ''' Follows the same steps as EditRecord, but the child created for the focused quotation is a
    ''' sale invoice form, so a quotation can be turned into an invoice; the list is re-filled
    ''' afterwards.
    ''' </summary>
    Function InvoiceRecord(ByVal action As Mode)

        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)

            Child(New New_Sale_Invoice1(action), False)

            refresh()
        End If


    End Function
    ''' <summary>
    ''' Opens the quotation form in NewRow mode. No row check is made here, so it works on an empty
    ''' list, and the list is re-filled after Child returns so a saved quotation appears.
    ''' </summary>
    Function NewRecord()
        Dim rowHandle As Integer = GridView1.FocusedRowHandle
        Child(New Frm_Quotation(Mode.NewRow), False)

        refresh()

    End Function
    ''' <summary>
    ''' Builds this screen's contextual ribbon page and makes it the selected page. Each array
    ''' argument holds a caption at index 0 and a name at index 1, for example {"Quotation",
    ''' "ctrQuotationChallan"} gives a category shown as Quotation whose Name is
    ''' ctrQuotationChallan.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)

        HideAllHeader()

        Dim category As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
             .AutoStretchPageHeaders = True,
             .Name = CategoryCaptionAndName(1)
             }

        Dim page As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        ' Any category already on the ribbon with the same Name is removed first, so loading the
        ' screen again replaces its category instead of adding a second copy; the loop stops at
        ' the first match.
        For Each CurrentPageCategory As RibbonPageCategory In startup.RibbonControl1.TotalPageCategory
            If CurrentPageCategory.Name = category.Name Then
                startup.RibbonControl1.PageCategories.Remove(CurrentPageCategory)
                Exit For
            End If
        Next

        category.Pages.Add(page)


        ' Every bar item takes its Id from the ribbon manager's GetNewItemId so ids stay unique
        ' across all pages. Glyphs built with New Bitmap read files under Images relative to the
        ' working directory, and a missing file throws while the page is being built.
        Dim newButton As New DevExpress.XtraBars.BarButtonItem With {
            .Id = startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "New",
            .LargeGlyph = New Bitmap("Images\Version_32x32.png")
        }

        AddHandler newButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)

                                           NewRecord()

                                       End Sub

        Dim newGroup As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        newGroup.ItemLinks.AddRange(New BarItem() {newButton})




        Dim removeButton As New DevExpress.XtraBars.BarButtonItem With {
            .Id = startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Remove",
            .LargeGlyph = New Bitmap("Images\Delete_32x32.png")
       }

        AddHandler removeButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)

                                           RemoveRecord()
                                       End Sub
        Dim deleteGroup As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        deleteGroup.ItemLinks.AddRange(New BarItem() {removeButton})


        Dim editButton As New DevExpress.XtraBars.BarButtonItem With {
            .Id = startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Edit",
            .LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        }

        AddHandler editButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)


                                           Edit()

                                       End Sub


        ' Quotation To Invoice opens the sale invoice form for the focused quotation through
        ' Change_Attenstion.
        Dim toInvoiceButton As New DevExpress.XtraBars.BarButtonItem With {
            .Id = startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Quotation To Invoice",
            .LargeGlyph = New Bitmap("Images\invoice.png")
        }

        AddHandler toInvoiceButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)


                                             Change_Attenstion()

                                         End Sub

        ' Split button: with ActAsDropDown False, a click on the main part opens the report
        ' preview through Change_Invoice_Group, while the arrow opens popupMenu3 with Quick Print
        ' and an Export To submenu whose only entry is PDF.
        Dim invoiceButton As New DevExpress.XtraBars.BarButtonItem With {
              .Caption = "Invoice"}
        invoiceButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        invoiceButton.LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
        invoiceButton.ButtonStyle = BarButtonStyle.DropDown
        invoiceButton.ActAsDropDown = False
        invoiceButton.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler invoiceButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                           Change_Invoice_Group()
                                       End Sub

        Dim popupMenu3 As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(startup.RibbonControl1.Manager)


        Dim quickPrintButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Quick Print")
        quickPrintButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        quickPrintButton.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler quickPrintButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                         QuickPrint()
                                     End Sub

        Dim exportToItem As New DevExpress.XtraBars.BarSubItem(startup.RibbonControl1.Manager, "Export To")
        exportToItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pdfButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "PDF") With {
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
            .Id = startup.RibbonControl1.Manager.GetNewItemId
        }
        AddHandler pdfButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                           ExportPDF()
                                       End Sub

        ' Second split button that works on the grid itself rather than the quotation report: the
        ' main part shows the grid's print preview, and its arrow opens popupMenu4 with a direct
        ' print of the grid.
        Dim reportButton As New DevExpress.XtraBars.BarButtonItem With {
            .Caption = "Report"}
        reportButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        reportButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        reportButton.ButtonStyle = BarButtonStyle.DropDown
        reportButton.ActAsDropDown = False
        AddHandler reportButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)

                                            ReportXX()

                                        End Sub
        Dim popupMenu4 As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(startup.RibbonControl1.Manager)
        Dim reportQuickPrintButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Quick Print")

        reportQuickPrintButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        reportQuickPrintButton.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler reportQuickPrintButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                            QuickPrintx()
                                        End Sub

        Dim reportExportToItem As New DevExpress.XtraBars.BarSubItem(startup.RibbonControl1.Manager, "Export To")
        reportExportToItem.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim reportPdfButton As New DevExpress.XtraBars.BarButtonItem With {
            .Caption = "PDF"}
        reportPdfButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        reportPdfButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        reportExportToItem.AddItems({reportPdfButton})

        popupMenu4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {reportQuickPrintButton})

        exportToItem.AddItems({pdfButton})

        popupMenu3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {quickPrintButton, exportToItem})

        reportButton.DropDownControl = popupMenu4
        invoiceButton.DropDownControl = popupMenu3

        ' The Action group holds Edit, Quotation To Invoice, the Invoice split button and the
        ' Report split button, in that order.
        Dim actionGroup As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        actionGroup.ItemLinks.AddRange(New BarItem() {editButton, toInvoiceButton, invoiceButton, reportButton})




        Dim refreshButton As New DevExpress.XtraBars.BarButtonItem With {
 .Id = startup.RibbonControl1.Manager.GetNewItemId,
 .Caption = "Refresh",
 .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
}

        Dim refreshGroup As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refreshGroup.ItemLinks.AddRange(New BarItem() {refreshButton})

        AddHandler refreshButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)

                                           RefreshRecord()


                                       End Sub
        ' The three Clear buttons reset one grid setting each and then re-fill the data through
        ' refresh.
        Dim clearSortButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Sort")
        clearSortButton.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        clearSortButton.Id = startup.RibbonControl1.Manager.GetNewItemId

        AddHandler clearSortButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)


                                              ClearSort()

                                          End Sub

        Dim clearGroupButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Group")
        clearGroupButton.Glyph = ImageCollection1.Images("GroupItems.png")
        clearGroupButton.Id = startup.RibbonControl1.Manager.GetNewItemId
        AddHandler clearGroupButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)


                                               ClearGroup()

                                           End Sub
        Dim clearFilterButton As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Filter")
        clearFilterButton.Glyph = ImageCollection1.Images("FilterClear.png")
        clearFilterButton.Id = startup.RibbonControl1.Manager.GetNewItemId

        AddHandler clearFilterButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                                ClearFilter()
                                            End Sub


        Dim additionalGroup As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        additionalGroup.ItemLinks.AddRange(New BarItem() {clearGroupButton, clearSortButton, clearFilterButton})

        ' Each View item is a check box placed on the ribbon; its starting EditValue sets the
        ' initial tick and its EditValueChanged handler copies the new state onto a GridView1
        ' option.
        Dim fixedGroupTopItem As BarEditItem = New BarEditItem With {
                       .EditValue = True,
                       .EditWidth = 110,
                       .Id = startup.RibbonControl1.Manager.GetNewItemId
                   }


        fixedGroupTopItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
    .AllowFocused = False,
    .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
    .Caption = "Fixed Group Top"
    }
        fixedGroupTopItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler fixedGroupTopItem.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                           ' The editor's new value True turns the option on.
                                                           ' The box starts ticked, as GridMajorProperty
                                                           ' turns it on in Load.
                                                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                           End If
                                                       End Sub


        ' Show Footer starts unticked, so the grid footer is hidden until the user ticks it.
        Dim showFooterItem As BarEditItem = New BarEditItem With {
                        .Id = startup.RibbonControl1.Manager.GetNewItemId,
                        .EditValue = False,
                        .EditWidth = 110
                    }


        ' Assigns a Check Edit Repository Item to the Bar Edit Item's Edit property.
        showFooterItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
               .AllowFocused = False,
               .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
               .Caption = "Show Footer"}
        showFooterItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler showFooterItem.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                          ' The sender is the in-place check editor, so its
                                                          ' EditValue is the new tick state, turned into a
                                                          ' Boolean for the footer option.
                                                          If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                              GridView1.OptionsView.ShowFooter = True
                                                          Else
                                                              GridView1.OptionsView.ShowFooter = False
                                                          End If
                                                      End Sub

        Dim smoothScrollingItem As BarEditItem = New BarEditItem With {
                    .Id = startup.RibbonControl1.Manager.GetNewItemId,
                    .EditValue = True,
                    .EditWidth = 110
                }


        smoothScrollingItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
        .AllowFocused = False,
        .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
        .Caption = "Smooth Scrolling"}

        smoothScrollingItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler smoothScrollingItem.Edit.EditValueChanged, Sub(ByVal sender As Object, ByVal e As EventArgs)
                                                            If smoothScrollingItem.EditValue = False Then
                                                                GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                            Else
                                                                GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                            End If
                                                        End Sub

        Dim viewGroup As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        viewGroup.ItemLinks.AddRange(New BarItem() {showFooterItem, fixedGroupTopItem, smoothScrollingItem})


        ' The Send Message button opens the SMS notify form for the focused quotation through
        ' Reporting in SMS mode.
        Dim sendMessageButton As New DevExpress.XtraBars.BarButtonItem With {
               .Id = startup.RibbonControl1.Manager.GetNewItemId,
               .Caption = "Send" & vbNewLine & "Message",
               .LargeGlyph = New Bitmap("Images\custom mail 2.png")
           }
        AddHandler sendMessageButton.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                           SMS_Sending()

                                       End Sub
        ' The Mail submenu offers two ways to email the quotation report as a PDF: the receipt on
        ' its own, or the receipt together with a message.
        Dim BarSubItem2 As New BarSubItem With {.Id = startup.RibbonControl1.Manager.GetNewItemId}
        BarSubItem2.Caption = "Mail"
        BarSubItem2.LargeGlyph = New Bitmap("Images\CheckNames.png")
        Dim subSubItem2a As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")

        subSubItem2a.AllowHtmlText = False
        subSubItem2a.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler subSubItem2a.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                               MAIL_SENDING()

                                           End Sub

        Dim subSubItem2b As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        subSubItem2b.AllowHtmlText = False
        subSubItem2b.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler subSubItem2b.ItemClick, Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                                               Mail_Sending_with_Message()
                                           End Sub


        ' NoWrap keeps each long two-part caption on a single line inside the dropdown menu.
        subSubItem2a.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        subSubItem2b.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ' ShowCaptionButton is True only on this group; its caption button opens a settings menu
        ' for mail and SMS.
        Dim notifyGroup As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        AddHandler notifyGroup.CaptionButtonClick, Sub(ByVal sender As Object, ByVal e As RibbonPageGroupEventArgs)

                                                ' A new popup menu and its two items are created on
                                                ' every caption button click and shown at the
                                                ' current screen position of the mouse.
                                                Dim popupMenu As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(startup.RibbonControl1.Manager)
                                                Dim popupMenuItem2 As New DevExpress.XtraBars.BarButtonItem

                                                popupMenuItem2.AllowStubGlyph = False
                                                popupMenuItem2.Caption = "Mail Setting"
                                                Dim bbi As BarButtonItem = popupMenuItem2


                                                Dim popupMenuItem3 As New DevExpress.XtraBars.BarButtonItem

                                                popupMenuItem3.AllowStubGlyph = False
                                                popupMenuItem3.Caption = "SMS Setting"

                                                Dim bbi2 As BarButtonItem = popupMenuItem3
                                                AddHandler bbi2.ItemClick, Sub(ByVal ch As Object, ByVal [do] As ItemClickEventArgs)
                                                                               RibbonClass.SMSMMANAGER()
                                                                           End Sub

                                                AddHandler bbi.ItemClick, Sub(ByVal ch As Object, ByVal [do] As ItemClickEventArgs)
                                                                              Child(Email_Manager, False)
                                                                          End Sub
                                                popupMenu.AddItem(bbi)
                                                popupMenu.AddItem(bbi2)

                                                popupMenu.ShowPopup(MousePosition)
                                            End Sub

        BarSubItem2.AddItems({subSubItem2a, subSubItem2b})
        notifyGroup.ItemLinks.AddRange(New BarItem() {sendMessageButton, BarSubItem2})

        ' Groups appear on the page in this order: New, Delete, Action, Refresh, View, Additional,
        ' Notify.
        page.Groups.AddRange(New RibbonPageGroup() {newGroup, deleteGroup, actionGroup, refreshGroup, viewGroup, additionalGroup, notifyGroup})

        ' Adding the category makes the page visible, and selecting it brings this screen's
        ' commands to the front at once.
        startup.RibbonControl1.PageCategories.Add(category)
        startup.RibbonControl1.SelectedPage = page
    End Sub
    ''' <summary>
    ''' Reloads the master list. The connection string gets an XpoProvider prefix for the DevExpress
    ''' SQL data source, and the query's first parameter is set to _CompanyCode so only that
    ''' company's quotations are fetched.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()

    End Sub
    ''' <summary>
    ''' Load returns straight away; the background task uses Invoke to run all the grid, ribbon and
    ''' nav bar setup back on the UI thread, so controls are only touched from that thread.
    ''' </summary>
    Private Sub Sale_Invoice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Task.Run(Sub()
                     Invoke(New MethodInvoker(Sub()
                                                  GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                                  GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                                  ' GridView2 is shown as a bare list without column
                                                  ' headers, a find panel or horizontal lines.
                                                  GridView2.OptionsView.ShowColumnHeaders = False
                                                  GridView2.OptionsFind.AlwaysVisible = False
                                                  GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                                  ' CreateOwnPage and ApplyingNavBars run only after
                                                  ' both grids are configured, and refresh fills the
                                                  ' list before the loading animation is stopped.
                                                  CreateOwnPage({"Quotation", "ctrQuotationChallan"}, Color.FromArgb(146, 200, 152), {"Quotation", "pagesforQuotationChallan"})
                                                  ApplyingNavBars()

                                                  refresh()

                                                  StopAnimation()

                                              End Sub))
                 End Sub)

    End Sub
    ''' <summary>
    ''' Runs one output action for the focused quotation. The id is read from the focused row's id
    ''' cell, and nothing other than a positive id gets past the check, so an empty grid ends at the
    ''' message. Every mode except SMS first loads Quotation_Report.repx and limits it to that row;
    ''' for id 42 the filter reads id=42. Any exception is appended to Setting\log.txt under the
    ''' startup folder rather than shown.
    ''' </summary>
    Function Reporting(ByVal Mode As JalteNix.Reporting)
        Dim report As DevExpress.XtraReports.UI.XtraReport = Nothing
        Try
            Dim DG As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.MainView
            Dim ID As Integer = 0
            ID = DG.GetFocusedRowCellValue("id")
            If ID > 0 Then
                WaitStart()

                Try
                    If Mode <> JalteNix.Reporting.SMS Then
                        report = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Quotation_Report.repx", True)
                        report.FilterString = "id=" & ID.ToString
                    End If
                Finally
                    ' The wait indicator is stopped before any print, dialog or export starts,
                    ' and also when loading the report fails.
                    WaitStop()
                End Try
                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT

                        Dim quickPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)


                        ' Send the report to the printer without showing the Print Preview document.
                        quickPrintTool.Print()
                    Case JalteNix.Reporting.PRINTSHOW

                        Dim printtool As New DevExpress.XtraReports.UI.ReportPrintTool(report)

                        printtool.ShowPreviewDialog()
                    ' Both mail modes export the report into memory as a PDF and rewind the stream
                    ' to its start so the notify form reads it from the first byte. The final
                    ' Boolean is True only for MAIL_RECEIPT, which separates receipt-only mail
                    ' from receipt plus message.
                    Case JalteNix.Reporting.MAIL_RECEIPT, JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE

                        Dim memoryStream As New MemoryStream()
                        report.ExportToPdf(memoryStream)
                        memoryStream.Seek(0, SeekOrigin.Begin)

                        Child(New frmsaleinvoicenotify(ID, NotifyMode.Email, memoryStream, "Quotation", Mode = JalteNix.Reporting.MAIL_RECEIPT), False)
                    ' SMS mode loaded no report, so the notify form gets Nothing in place of a PDF
                    ' stream.
                    Case JalteNix.Reporting.SMS

                        Child(New frmsaleinvoicenotify(ID, NotifyMode.SMS, Nothing, "Quotation"), False)
                    Case JalteNix.Reporting.CSV
                        ' SaveFile gets the format name and a suggested file name made of today's
                        ' short date followed by that name; the chosen path is then used for the
                        ' export.
                        Dim SAVEFILELOC As Object = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                        report.ExportToCsv(SAVEFILELOC)
                        alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            ' Process.Start runs the saved file's folder through the shell and
                            ' passes the file name as an argument.
                            Process.Start(Path.GetDirectoryName(SAVEFILELOC), Path.GetFileName(SAVEFILELOC))
                        End If
                    Case JalteNix.Reporting.IMAGE
                        Dim SAVEFILELOC As Object = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                        report.ExportToImage(SAVEFILELOC)
                        alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(Path.GetDirectoryName(SAVEFILELOC), Path.GetFileName(SAVEFILELOC))
                        End If
                    Case JalteNix.Reporting.PDF

                        Dim SAVEFILELOC As Object = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                        report.ExportToPdf(SAVEFILELOC)
                        alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(Path.GetDirectoryName(SAVEFILELOC), Path.GetFileName(SAVEFILELOC))
                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim SAVEFILELOC As Object = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                        report.ExportToHtml(SAVEFILELOC)
                        alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Process.Start(Path.GetDirectoryName(SAVEFILELOC), Path.GetFileName(SAVEFILELOC))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
            End If

        Catch ex As Exception
            ' The logged text is the full exception followed by the part of its stack trace that
            ' starts at the last letter c.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Quotation Reporting" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

    ''' <summary>
    ''' Whenever the focused quotation changes, the detail data source is re-filled for that row's
    ''' id so the detail view follows the selection. Failures, such as no readable row, are only
    ''' written to the log file.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try


            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Quotation GridView1.FocusedRowChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Fills the side nav bar with three groups, Group, Sort (A-Z) and Sort (Z-A), each listing the
    ''' grid's columns. The link captions are column field names, which NavBarControl1_LinkClicked
    ''' uses to find the column again.
    ''' </summary>
    Private Sub ApplyingNavBars()


        Dim navg As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        navg.Caption = "Group"
        navg.LargeImage = ImageCollection1.Images("GroupLevel.png")


        Dim navgsortup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        navgsortup.Caption = "Sort (A-Z)"
        navgsortup.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim navgsortdown As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        navgsortdown.Caption = "Sort (Z-A)"
        navgsortdown.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            Dim nav As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add()
            nav.Caption = column.FieldName

            ' DateTime columns get a time icon so date fields stand out in the lists.
            If column.ColumnType.ToString = "System.DateTime" Then


                nav.SmallImage = ImageCollection1.Images("Time_16x16")
            End If

            ' The comparison uses lower case, so id and company code are left out of all three
            ' groups whatever their casing; their nav items are still created but never linked.
            Select Case column.FieldName.ToLower()
                Case "id", "company code"
                Case Else

                    ' The same item is linked into all three groups, and the active group decides
                    ' what a click does.
                    navgsortup.ItemLinks.Add(nav)
                    navgsortdown.ItemLinks.Add(nav)
                    navg.ItemLinks.Add(nav)
            End Select
        Next

        NavBarControl1.Groups.Add(navg)
        NavBarControl1.Groups.Add(navgsortup)
        NavBarControl1.Groups.Add(navgsortdown)


    End Sub
    ''' <summary>
    ''' Applies the action chosen by the active nav group to the column whose field name matches the
    ''' clicked link's caption. GroupIndex 0 puts that column at the outermost grouping level.
    ''' Clicks in any other group change nothing.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then

            GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then

            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If

    End Sub


    ''' <summary>
    ''' Deletes the focused quotation after the user confirms. The quotation row itself is deleted
    ''' and submitted first, then its line items are found by Quotation_ID and each one is deleted
    ''' with its own submit.
    ''' </summary>
    Private Sub RemoveRecord()

        If CheckRow(GridView1) Then
            Dim DATA As New DataClasses1DataContext

            If Question("Are you sure to delete this Quotation?Series does not maintain.") = True Then
                Dim SERIESNO As String = GetRowValue(GridView1, colQuotationID)

                Dim db As New DataClasses1DataContext

                Dim ID As Integer = Val(GetRowValue(GridView1, colid))

                Dim reason = (From i In db.Quotations Where i.id = ID Select i).FirstOrDefault()
                db.Quotations.DeleteOnSubmit(reason)
                db.SubmitChanges()
                ' AsEnumerable makes LINQ to SQL load the Quotation_Lists rows and apply the
                ' Quotation_ID test in memory instead of in the database query.
                Dim qry = (From i In db.Quotation_Lists.AsEnumerable() Where i.Quotation_ID = ID Select i).ToList()
                ' qry holds a list, never Nothing, so the success message and refresh follow
                ' even when the quotation had no line items.
                If qry IsNot Nothing Then
                    For Each i In qry
                        db.Quotation_Lists.DeleteOnSubmit(i)
                        db.SubmitChanges()
                    Next
                    MessageBox.Show("Delete Record Successfull.....")
                    refresh()
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Edit from the ribbon: checks for a focused row and opens it in EditRow mode through
    ''' EditRecord.
    ''' </summary>
    Private Sub Edit()

        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)

            EditRecord(Mode.EditRow)


        End If

    End Sub

    ''' <summary>
    ''' Quotation To Invoice from the ribbon: opens the sale invoice form for the focused quotation
    ''' in ChangeAttenstion mode through InvoiceRecord.
    ''' </summary>
    Private Sub Change_Attenstion()

        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)

            InvoiceRecord(Mode.ChangeAttenstion)


        End If

    End Sub

    ''' <summary>
    ''' The main part of the Invoice split button shows the quotation report in a preview dialog.
    ''' </summary>
    Private Sub Change_Invoice_Group()
        Reporting(JalteNix.Reporting.PRINTSHOW)


    End Sub
    ''' <summary>
    ''' Quick Print under the Invoice split button prints the quotation report straight to the
    ''' printer.
    ''' </summary>
    Private Sub QuickPrint()
        Reporting(JalteNix.Reporting.QUICKPRINT)
    End Sub
    Private Sub ExportPDF()

        Reporting(JalteNix.Reporting.PDF)
    End Sub
    ''' <summary>
    ''' Previews and prints the grid as it is shown now, not the quotation report.
    ''' </summary>
    Private Sub ReportXX()
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrintx()
        GridView1.Print()
    End Sub
    Private Sub RefreshRecord()
        refresh()
    End Sub
    ''' <summary>
    ''' Sorting, grouping and filter changes made through the nav bar or the grid are undone by
    ''' these three methods, each followed by a data reload.
    ''' </summary>
    Private Sub ClearSort()
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroup()
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilter()

        ' An empty filter string removes the grid's active filter.
        GridView1.ActiveFilterString = ""
        refresh()

    End Sub
    ''' <summary>
    ''' The three notify methods open the notify form for the focused quotation: SMS, receipt only
    ''' by mail, or receipt plus message by mail.
    ''' </summary>
    Private Sub SMS_Sending()
        Reporting(JalteNix.Reporting.SMS)
    End Sub
    Private Sub MAIL_SENDING()
        Reporting(JalteNix.Reporting.MAIL_RECEIPT)
    End Sub
    Private Sub Mail_Sending_with_Message()
        Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
End Class
