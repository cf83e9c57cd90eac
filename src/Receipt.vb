' Hosts the receipt list screen. It fills a SQL data source filtered by the current company code,
' then shows the rows either as a grouped grid with a column navigation panel or as tile cards. It
' also builds its own ribbon category on the Startup form, whose buttons call the private handlers
' near the end of the class. Record commands put the focused row's id into EditRecordID, open
' New_Receipt in the matching Mode and then refill the data. Receipt output goes through
' Reporting, which loads a report layout filtered to the focused id and then prints, previews,
' exports or passes a PDF stream to frmReceiptNotify. Load, CreateOwnPage and Reporting each defer
' their work and marshal it back onto the UI thread, so the ribbon and data appear after the form
' has loaded.
Imports DevExpress.Utils
Imports System.Security.Permissions
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Menu
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel


Public Class Receipt

    ''' <summary>
    ''' Rebuilds the connection from the application setting, adding the provider prefix the
    ''' DevExpress data source reads. It binds the first query's first parameter to _CompanyCode so
    ''' only that company's rows come back, then re-runs the query. The add, edit, delete and clear
    ''' actions call it afterwards so the grid shows the change.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Reads the focused row's id from whichever view is the grid's main view, stores it in
    ''' EditRecordID and returns it. It returns False when CheckRow rejects the current row, and the
    ''' Edit and Delete handlers test for this with &lt;&gt; False before opening the form.
    ''' </summary>
    Function checkrowreductionandgeteditrecordid()
        ' The grid switches between GridView1 and TileView1 when the navigation bar is clicked, so
        ' this reference comparison decides which view holds the focus.
        If GridControl1.MainView Is GridView1 Then
            If CheckRow(GridView1) = False Then Return False

            EditRecordID = GetRowValue(GridView1, colid)
            Return EditRecordID
        Else
            If CheckRow(TileView1) = False Then Return False
            EditRecordID = GetRowValue(TileView1, colid)
            Return EditRecordID
        End If
    End Function
    Dim Report As Receipt_Report

    ''' <summary>
    ''' Produces output for the focused receipt in the requested mode. The body is queued with
    ''' Task.Run but marshalled straight back with Invoke, so all control and report work runs on
    ''' the UI thread while the ribbon click that started it returns at once. Every branch shares
    ''' the same row lookup and the same id filter.
    ''' </summary>
    Function Reporting(Mode As Reporting)

        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   Dim Report As XtraReport = Nothing
                                   Dim row As Integer = 0

                                   ' The main view is either a GridView or a TileView. The cast to
                                   ' GridView throws while the tile view is active, and the catch
                                   ' then reads the same "id" field from the TileView. When no row
                                   ' is focused, the Nothing value converts to 0.
                                   Try
                                       row = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("id")

                                   Catch ex As Exception
                                       row = CType(GridControl1.MainView, TileView).GetFocusedRowCellValue("id")
                                   End Try

                                   ' Only positive ids are acted on, so 0 sends the user a message
                                   ' asking for a row instead.
                                   If row > 0 Then

                                       GlobalModule.WaitStart()
                                       ' The layout file is loaded for every mode except SMS,
                                       ' whose branch never touches Report. The filter limits the
                                       ' layout to one receipt; for example, focused id 42 gives
                                       ' "id=42".
                                       If Mode <> JalteNix.Reporting.SMS Then
                                           Report = XtraReport.FromFile("Report\Receipt_Report.repx", True)
                                           Report.FilterString = "id=" & row.ToString
                                       End If

                                       Select Case Mode
                                           Case JalteNix.Reporting.QUICKPRINT
                                               ' Quick print sends the report straight to the
                                               ' printer without a preview. WaitStop is called
                                               ' first so the wait indicator is gone before
                                               ' printing starts.
                                               Dim rpttool As New ReportPrintTool(Report)
                                               GlobalModule.WaitStop()

                                               rpttool.Print()
                                           Case JalteNix.Reporting.PRINTSHOW
                                               Dim rpttool As New ReportPrintTool(Report)

                                               GlobalModule.WaitStop()
                                               rpttool.ShowPreviewDialog()
                                           ' Both mail modes attach the same PDF. The last
                                           ' constructor argument is True for MAIL_RECEIPT and
                                           ' False for MAIL_RECEIPT_ALSO_MESSAGE, which is the
                                           ' only thing that separates the two modes here.
                                           Case JalteNix.Reporting.MAIL_RECEIPT, JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE

                                               Dim ms As New MemoryStream
                                               Report.ExportToPdf(ms)
                                               ' Exporting leaves the stream positioned at its end.
                                               ' Rewinding to 0 lets the notify form read the PDF
                                               ' from the first byte instead of getting an empty
                                               ' read.
                                               ms.Seek(0, SeekOrigin.Begin)

                                               GlobalModule.Child(New frmReceiptNotify(row, NotifyMode.Email, ms, Mode = JalteNix.Reporting.MAIL_RECEIPT))

                                           Case JalteNix.Reporting.SMS

                                               ' No stream is passed for SMS because no report was
                                               ' loaded, so the form receives only the receipt id
                                               ' and the SMS notify mode.
                                               GlobalModule.Child(New frmReceiptNotify(row, NotifyMode.SMS, Nothing))


                                           Case JalteNix.Reporting.CSV

                                               ' SaveFile is given the mode name and a default file
                                               ' name made of the current short date followed by
                                               ' the mode name. The export then writes to the path
                                               ' it returns.
                                               Dim savedPath = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                                               Report.ExportToCsv(savedPath)
                                               GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")


                                               ' Process.Start launches the containing folder and
                                               ' passes the file name as its argument, so answering
                                               ' yes opens the location of the export.
                                               If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then Process.Start(Path.GetDirectoryName(savedPath), Path.GetFileName(savedPath))

                                           ' The image, PDF and web page exports follow the same
                                           ' steps as CSV: get a path from SaveFile named after
                                           ' the date and mode, export, confirm with an alert,
                                           ' then offer to open the folder.
                                           Case JalteNix.Reporting.IMAGE
                                               Dim savedPath = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                                               Report.ExportToImage(savedPath)
                                               GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")


                                               If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then Process.Start(Path.GetDirectoryName(savedPath), Path.GetFileName(savedPath))


                                           Case JalteNix.Reporting.PDF
                                               Dim savedPath = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                                               Report.ExportToPdf(savedPath)
                                               GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")


                                               If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then Process.Start(Path.GetDirectoryName(savedPath), Path.GetFileName(savedPath))

                                           Case JalteNix.Reporting.WEBPAGE
                                               Dim savedPath = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                                               Report.ExportToHtml(savedPath)
                                               GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")


                                               If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                                                   Process.Start(Path.GetDirectoryName(savedPath), Path.GetFileName(savedPath))
                                               End If
                                       End Select

                                   Else
                                       Msg("Please select one row after do action")

                                   End If

                               End Sub)
                 End Sub)

    End Function

    ''' <summary>
    ''' Fills the side navigation panel with three groups (grouping, ascending sort and descending
    ''' sort), each listing one item per grid column captioned with the column's field name. The
    ''' same NavBarItem instance is linked into all three groups, so a column has one item but
    ''' appears under each group. It reads GridView1.Columns, so it has to run after the grid is set
    ''' up, as Load arranges.
    ''' </summary>
    Private Sub ApplyingNavBars()

        Dim Group As NavBarGroup = NavBarControl1.Groups.Add
        Group.Caption = "Group"
        Group.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        Dim AZSort As NavBarGroup = NavBarControl1.Groups.Add
        AZSort.Caption = "Sort (A-Z)"
        AZSort.LargeImage = SharedImageCollection1.ImageSource.Images("SortUp.png")

        Dim ZASort As NavBarGroup = NavBarControl1.Groups.Add
        ZASort.Caption = "Sort (Z-A)"
        ZASort.LargeImage = SharedImageCollection1.ImageSource.Images("SortDown.png")

        For Each item As GridColumn In GridView1.Columns
            Dim navItem As NavBarItem = NavBarControl1.Items.Add

            navItem.Caption = item.FieldName
            ' The match is on the type's full name, so a DateTime column gets the Time_16x16
            ' image, while a nullable date column reports a different name and is not marked.
            If item.ColumnType.ToString = "System.DateTime" Then navItem.SmallImage = SharedImageCollection1.ImageSource.Images("Time_16x16")
            ' The field name is lowercased before matching, so the "id" and "company code" columns
            ' are left out of all three groups.
            Select Case item.FieldName.ToLower
                Case "id", "company code"

                Case Else


                    AZSort.ItemLinks.Add(navItem)
                    ZASort.ItemLinks.Add(navItem)
                    Group.ItemLinks.Add(navItem)
            End Select
        Next

        NavBarControl1.Groups.Add(Group)
        NavBarControl1.Groups.Add(AZSort)
        NavBarControl1.Groups.Add(ZASort)


    End Sub

    ''' <summary>
    ''' Builds the form's own ribbon category and page on the Startup form and wires every button to
    ''' a private handler of this instance. Each array argument holds the caption at index 0 and the
    ''' Name at index 1. For example, Load passes {"Payment", "ctrpayment"} and {"Receipt",
    ''' "pagereceipt"}.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())

        GlobalModule.HideAllHeader()

        ' Items are built on the UI thread once Load has returned, since the default Startup
        ' instance belongs to that thread.
        BeginInvoke(New MethodInvoker(Sub()
                     ' AutoStretchPageHeaders widens the page headers to fill the category. The
                     ' category's Name is the key the removal loop below matches on.
                     Dim myPageCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
                     Dim myPage As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

                     ' Removing a category already registered under the same Name stops repeated
                     ' opens of this form from stacking duplicate categories. Only the first match
                     ' is removed.
                     For Each item In Startup.RibbonControl1.TotalPageCategory.Collection
                         If CType(item, RibbonPageCategory).Name = myPageCategory.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(item)
                             Exit For
                         End If
                     Next


                     myPageCategory.Pages.Add(myPage)

                     ' ========================NEW Group========================================

                     Dim Barnew As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "New", .LargeGlyph = SharedImageCollection1.ImageSource.Images("QuickSearchToRecipient.png")}
                     AddHandler Barnew.ItemClick, Sub()
                                                      Me.NewReceiptRecord()
                                                  End Sub
                     Dim NewGroup As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}

                     NewGroup.ItemLinks.AddRange({Barnew})

                     ' ========================DELETE Group========================================

                     Dim BarREMOVE As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Remove", .LargeGlyph = SharedImageCollection1.ImageSource.Images("DeleteItem.png")}
                     AddHandler BarREMOVE.ItemClick, Sub()
                                                         Me.DeleteReceiptRecord()
                                                     End Sub
                     Dim DeleteGroup As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}

                     DeleteGroup.ItemLinks.AddRange({BarREMOVE})

                     ' ========================Action Group========================================

                     Dim BarEdit As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Edit", .LargeGlyph = New Bitmap("Images\Edit_32x32.png")}
                     AddHandler BarEdit.ItemClick, Sub()
                                                       Me.EditReceiptRecord()
                                                   End Sub


                     ' This is a split button with ActAsDropDown False: clicking its body raises
                     ' ItemClick for the grid preview, while its arrow opens the DropDownControl
                     ' menu assigned below.
                     Dim BarReportORPrintORExport As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png"), .ButtonStyle = BarButtonStyle.DropDown, .ActAsDropDown = False}

                     AddHandler BarReportORPrintORExport.ItemClick, Sub()
                                                                        Me.ShowGridPreview()
                                                                    End Sub


                     Dim reportMenu As New PopupMenu(Startup.RibbonControl1.Manager)

                     Dim BarReportQPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}

                     AddHandler BarReportQPrint.ItemClick, Sub()
                                                               Me.PrintGrid()
                                                           End Sub

                     Dim BarReportExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}

                     Dim BarReportPDF As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DefaultBoolean.True}
                     BarReportExport.AddItems({BarReportPDF})
                     reportMenu.ItemLinks.AddRange({BarReportQPrint})
                     BarReportORPrintORExport.DropDownControl = reportMenu
                     ' The Receipt split button acts on the single focused receipt through
                     ' Reporting, whereas the Report button above previews or prints the whole
                     ' grid list.
                     Dim BarReportORPrintORExportRECEIPT As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Receipt", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .LargeGlyph = SharedImageCollection1.ImageSource.Images("FileInternetFax.png"), .ButtonStyle = BarButtonStyle.DropDown, .ActAsDropDown = False, .RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large}

                     AddHandler BarReportORPrintORExportRECEIPT.ItemClick, Sub()
                                                                               Me.PreviewReceipt()
                                                                           End Sub


                     Dim receiptMenu As New PopupMenu(Startup.RibbonControl1.Manager)

                     Dim BarReportQPrint1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}

                     AddHandler BarReportQPrint1.ItemClick, Sub()
                                                                Me.QuickPrintReceipt()
                                                            End Sub

                     Dim BarReportExport1 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}

                     Dim BarReportPDF1 As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DefaultBoolean.True}
                     AddHandler BarReportPDF1.ItemClick, Sub()
                                                             Me.ExportReceiptPdf()
                                                         End Sub
                     BarReportExport1.AddItems({BarReportPDF1})
                     ' The receipt menu offers Quick Print and an Export To sub-menu holding PDF,
                     ' and both end in Reporting with the matching mode.
                     receiptMenu.ItemLinks.AddRange({BarReportQPrint1, BarReportExport1})
                     BarReportORPrintORExportRECEIPT.DropDownControl = receiptMenu

                     ' Edit, Report and Receipt share one Action group and appear on the page in
                     ' that order.
                     Dim ActionGroup1 As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     ActionGroup1.ItemLinks.AddRange({BarEdit, BarReportORPrintORExport, BarReportORPrintORExportRECEIPT})

                     ' ========================REFRESH Group========================================

                     Dim BarReferesh As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
                     Dim RefreshGroup As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     RefreshGroup.ItemLinks.AddRange({BarReferesh})

                     ' ========================ADDITIONAL TOOLS GROUP========================================

                     Dim ClearSortBar As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = SharedImageCollection1.ImageSource.Images("SortRemoveAllSorts.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     AddHandler ClearSortBar.ItemClick, Sub()
                                                            Me.ClearGridSorting()
                                                        End Sub
                     Dim ClearGroupBar As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = SharedImageCollection1.ImageSource.Images("GroupItems.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     AddHandler ClearGroupBar.ItemClick, Sub()
                                                             Me.ClearGridGrouping()
                                                         End Sub


                     Dim ClearFilterBar As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = SharedImageCollection1.ImageSource.Images("FilterClear.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     AddHandler ClearFilterBar.ItemClick, Sub()
                                                              Me.ClearGridFilter()
                                                          End Sub

                     Dim AdditionalToolsGroup As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     AdditionalToolsGroup.ItemLinks.AddRange({ClearGroupBar, ClearSortBar, ClearFilterBar})

                     ' ========================VIEW GROUP========================================

                     Dim FixedGroupTopBar As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}}
                     FixedGroupTopBar.Edit.Appearance.BackColor = Color.Transparent
                     ' EditValueChanged is raised by the in-place editor, so the new state is read
                     ' from the sender editor's EditValue.
                     AddHandler FixedGroupTopBar.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                              If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                                              Else
                                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                                              End If
                                                                          End Sub

                     Dim ShowFooterBar As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}}
                     ShowFooterBar.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler ShowFooterBar.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                               GridView1.OptionsView.ShowFooter = True
                                                                           Else
                                                                               GridView1.OptionsView.ShowFooter = False
                                                                           End If
                                                                       End Sub

                     Dim SmoothScrollingBar As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId, .Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}}
                     SmoothScrollingBar.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler SmoothScrollingBar.Edit.EditValueChanged, Sub()
                                                                                If SmoothScrollingBar.EditValue = False Then
                                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                                Else
                                                                                    GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                                End If
                                                                            End Sub

                     Dim ViewGroup As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     ViewGroup.ItemLinks.AddRange({ShowFooterBar, FixedGroupTopBar, SmoothScrollingBar})

                     ' ========================ADDITIONAL COMMUNICATION TOOLS GROUP========================================

                     Dim BarMessage As New DevExpress.XtraBars.BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
                     AddHandler BarMessage.ItemClick, Sub()
                                                          Me.SendReceiptSms()
                                                      End Sub

                     Dim BarMail As New DevExpress.XtraBars.BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
                     ' The captions use DevExpress HTML-like tags, enabled by AllowHtmlText, to
                     ' show a larger title over a gray description line. Word wrap is turned on
                     ' below so the description breaks inside the menu.
                     Dim BarMailReceiptOnly As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
                     AddHandler BarMailReceiptOnly.ItemClick, Sub()
                                                                  Me.MailReceiptOnly()
                                                              End Sub

                     Dim BarMailReceiptwithMEssage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}
                     AddHandler BarMailReceiptwithMEssage.ItemClick, Sub()
                                                                         Me.MailReceiptWithMessage()
                                                                     End Sub

                     BarMailReceiptOnly.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
                     BarMailReceiptwithMEssage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

                     ' ShowCaptionButton is True only for this group, which gives it the corner
                     ' button that opens the mail and SMS settings menu.
                     Dim NotifyGroup As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}

                     ' Each caption button click creates a fresh popup with two settings items and
                     ' shows it at the current mouse position.
                     AddHandler NotifyGroup.CaptionButtonClick, Sub()
                                                                    Dim settingsMenu As New PopupMenu(Startup.RibbonControl1.Manager)

                                                                    Dim MailManager As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DefaultBoolean.True, .Caption = "Mail Setting"}
                                                                    Dim SMSManager As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DefaultBoolean.True, .Caption = "SMS Setting"}

                                                                    AddHandler SMSManager.ItemClick, Sub()
                                                                                                         RibbonClass.SMSMMANAGER()
                                                                                                     End Sub

                                                                    AddHandler MailManager.ItemClick, Sub()
                                                                                                          GlobalModule.Child(Email_Manager)
                                                                                                      End Sub
                                                                    settingsMenu.AddItem(MailManager)
                                                                    settingsMenu.AddItem(SMSManager)
                                                                    settingsMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
                                                                End Sub

                     BarMail.AddItems({BarMailReceiptOnly, BarMailReceiptwithMEssage})
                     NotifyGroup.ItemLinks.AddRange({BarMessage, BarMail})
                     ' Groups are added left to right in this order. The finished category is then
                     ' attached to the Startup ribbon and its page selected.
                     myPage.Groups.AddRange({NewGroup, DeleteGroup, ActionGroup1, RefreshGroup, ViewGroup, AdditionalToolsGroup, NotifyGroup})
                     Me.Invoke(Sub()
                                   Startup.RibbonControl1.PageCategories.Add(myPageCategory)
                                   Startup.RibbonControl1.SelectedPage = myPage

                               End Sub)
                 End Sub))


    End Sub
    ''' <summary>
    ''' Stores the focused tile's id in EditRecordID when CheckRow accepts the current TileView1
    ''' row.
    ''' </summary>
    Sub EditRecord(action As Mode)
        If CheckRow(TileView1) Then _
               EditRecordID = GetRowValue(TileView1, colid)

    End Sub
    Sub NewRecord()

    End Sub
    ''' <summary>
    ''' The work is deferred with Task.Run and marshalled back with Invoke, so it runs on the UI
    ''' thread after Load returns. The order is: configure the grid, build the ribbon page, fill the
    ''' data, show the list layout with its navigation panel, then generate nav items from
    ''' GridView1's columns and stop the startup animation.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                   CreateOwnPage({"Payment", "ctrpayment"}, Color.FromArgb(222, 178, 109), {"Receipt", "pagereceipt"})
                                   refresh()
                                   SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
                                   GridControl1.MainView = GridView1
                                   NavBarControl1.Visible = True

                                   ApplyingNavBars()
                                   GlobalModule.StopAnimation()
                               End Sub)
                 End Sub)

    End Sub

    ''' <summary>
    ''' Shows the tile view's row count in the Startup status bar with bold markup; for example, 12
    ''' rows gives "Total &lt;B&gt;12&lt;/b&gt;".
    ''' </summary>
    Private Sub TileView1_RowCountChanged(sender As Object, e As EventArgs) Handles TileView1.RowCountChanged
        Startup.BarStaticItem1.Caption = "Total <B>" & TileView1.RowCount.ToString & "</b>"

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Switches between the card layout and the list layout. StartTransition captures the current
    ''' look before the changes so EndTransition can animate to the new one.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        TransitionManager1.StartTransition(Me)

        Select Case e.Item.Text
            ' Card mode shows only the tile view in the first split panel and hides the navigation
            ' panel, which serves only the list layout.
            Case "Card"
                NavBarControl1.Visible = False
                SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Panel1
                GridControl1.MainView = TileView1
            Case Else
                SplitContainerControl1.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
                GridControl1.MainView = GridView1
                NavBarControl1.Visible = True

                ' Every switch back to the list makes "Payment Method" the first grouping level
                ' again, even if the user cleared grouping earlier.
                GridView1.Columns("Payment Method").GroupIndex = 0


        End Select
        TransitionManager1.EndTransition()

    End Sub

    ''' <summary>
    ''' Opens New_Receipt in NewRow mode through GlobalModule.Child, then refills the data so a
    ''' saved receipt shows in the grid.
    ''' </summary>
    Private Sub NewReceiptRecord()
        GlobalModule.Child(New New_Receipt(Mode.NewRow))
        refresh()

    End Sub

    ''' <summary>
    ''' The row check has to pass first because it sets EditRecordID before the DeleteRow form is
    ''' created. The list is reloaded afterwards.
    ''' </summary>
    Private Sub DeleteReceiptRecord()
        If checkrowreductionandgeteditrecordid() <> False Then

            GlobalModule.Child(New New_Receipt(Mode.DeleteRow), True)

            refresh()

        End If

    End Sub

    ''' <summary>
    ''' As with delete, EditRecordID is set from the focused row before New_Receipt opens in EditRow
    ''' mode, and the list is reloaded afterwards.
    ''' </summary>
    Private Sub EditReceiptRecord()
        If checkrowreductionandgeteditrecordid() <> False Then
            GlobalModule.Child(New New_Receipt(Mode.EditRow), True)

            refresh()

        End If

    End Sub

    ''' <summary>
    ''' Previews the grid list as currently displayed, with its grouping, sorting and filter, rather
    ''' than the single-receipt report.
    ''' </summary>
    Private Sub ShowGridPreview()
        GridView1.ShowPrintPreview()

    End Sub

    Private Sub PrintGrid()
        GridView1.Print()
    End Sub

    ''' <summary>
    ''' This handler and the receipt commands after it are thin wrappers that pass a mode to
    ''' Reporting, which does the row lookup and the output.
    ''' </summary>
    Private Sub PreviewReceipt()
        Reporting(JalteNix.Reporting.PRINTSHOW)

    End Sub

    Private Sub QuickPrintReceipt()
        Reporting(JalteNix.Reporting.QUICKPRINT)

    End Sub

    Private Sub ExportReceiptPdf()
        Reporting(JalteNix.Reporting.PDF)

    End Sub

    ''' <summary>
    ''' Removes all column sorting from the list view, then reloads the rows from the database.
    ''' </summary>
    Private Sub ClearGridSorting()
        GridView1.ClearSorting()
        refresh()

    End Sub

    ''' <summary>
    ''' Removes every grouping level, including the Payment Method grouping set when switching to
    ''' the list, then reloads the rows.
    ''' </summary>
    Private Sub ClearGridGrouping()
        GridView1.ClearGrouping()
        refresh()

    End Sub

    ''' <summary>
    ''' Setting ActiveFilterString to empty removes any filter built through the grid's filter UI,
    ''' and refresh then refills the source.
    ''' </summary>
    Private Sub ClearGridFilter()
        CType(GridView1, ColumnView).ActiveFilterString = ""
        refresh()

    End Sub

    ''' <summary>
    ''' The SMS and both mail modes all go through Reporting, and only the mail modes produce a PDF.
    ''' </summary>
    Private Sub SendReceiptSms()
        Reporting(JalteNix.Reporting.SMS)
    End Sub

    Private Sub MailReceiptOnly()
        Reporting(JalteNix.Reporting.MAIL_RECEIPT)
    End Sub

    Private Sub MailReceiptWithMessage()
        Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

    End Sub

End Class
