' Shows a list of delivery challans in GridView1 and loads a second data source with the focused
' challan's id each time the focus moves. The list is driven by a ribbon category and page that
' are built in code. On Load, the grids are styled, the ribbon page is built, nav bar groups for
' grouping and sorting are filled from GridView1's columns, and refresh fills the list. Ribbon
' buttons lead to NewRecord, EditRecord, an inline delete, grid print and preview, and Reporting.
' Reporting loads a report file filtered to the focused row's id, then prints, previews or exports
' it, or passes it to a notify form. The focused row's id is the shared key: EditRecordID, the
' detail query parameter and the report filter all read it from GridView1.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.XtraCharts
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.Printing.Preview
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository

Public Class DeliveryChallan
    ''' <summary>
    ''' Runs only when CheckRow accepts GridView1's focused row. It stores that row's id in the
    ''' shared EditRecordID before the form is constructed, so the value is already set while the
    ''' form is being built. The Function has no Return, so callers get Nothing back and ignore it.
    ''' </summary>
    Function EditRecord(action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(Me.GridView1, Me.colid)
            Child(New Frm_DeliveryChallan(action), False)
            ' refresh is called as soon as Child returns, so the list is queried again and shows
            ' any saved changes.
            refresh()
        End If
    End Function
    Function NewRecord()
        Dim index As Integer = GridView1.FocusedRowHandle

        ' Unlike edit, there is no CheckRow guard here, so a new challan can be started even when
        ' the grid is empty.
        Child(New Frm_DeliveryChallan(Mode.NewRow), False)

        refresh()

    End Function

    ''' <summary>
    ''' Each array argument is read by position: index 0 is the caption and index 1 is the Name. For
    ''' example, Load passes {"DeliveryChallan", "ctrDeliveryChallan"} for the category.
    ''' HideAllHeader runs before anything is built, and the finished category is added to Startup's
    ''' ribbon and selected at the end.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)

        HideAllHeader()

        Dim category As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        'create own page and add your own groups on this page
        Dim ownPage As RibbonPage = New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}


        'when page already added 

        For Each Page As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            ' Categories are matched by Name. Removing an earlier category with the same Name
            ' keeps repeated loads of this screen from stacking duplicate categories. Exit For
            ' stops after the first match.
            If Page.Name = category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(Page)
                Exit For
            End If
        Next

        category.Pages.Add(ownPage)

        '' each group can add their items

        'New Page

        Dim BBINew As New BarButtonItem
        With BBINew
            ' Every item takes its Id from the shared ribbon manager's GetNewItemId, so its id
            ' does not collide with items from other screens on the same ribbon.
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "New"
            ' Glyph paths are relative to the process's working directory. The Bitmap constructor
            ' throws if the file cannot be found, and that stops the whole page build.
            .LargeGlyph = New Bitmap("Images\Version_32x32.png")
        End With

        AddHandler BBINew.ItemClick,
            Sub(sender6 As System.Object,
                e4 As DevExpress.XtraBars.ItemClickEventArgs) NewRecord()

        Dim NewPageGroup As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With NewPageGroup
            .ItemLinks.AddRange({BBINew})
        End With

        Dim BBIRemove As New BarButtonItem
        With BBIRemove
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Remove"
            .LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        End With


        AddHandler BBIRemove.ItemClick,
            Sub(sender4 As System.Object,
                e9 As DevExpress.XtraBars.ItemClickEventArgs)
                ' Order of steps: row check, then confirmation, then removal of the challan row
                ' and a submit, then removal of its item rows. The success message and refresh
                ' happen only at the end of that path.
                If CheckRow(GridView1) Then
                    Dim db As New DataClasses1DataContext
                    If Question("Are you sure to delete this Delivery Challan ?") Then
                        Dim challanNo As String = GetRowValue(GridView1, colChallanID)
                        Dim dc As New DataClasses1DataContext
                        ' Val turns non-numeric text into 0 instead of throwing, and CInt then
                        ' narrows the Double to Integer.
                        Dim recordId As Integer = CInt(Val(GetRowValue(GridView1, colid)))
                        Dim challan = (From i In dc.Delivery_Challans Where i.id = recordId Select i).FirstOrDefault()
                        dc.Delivery_Challans.DeleteOnSubmit(challan)
                        dc.SubmitChanges()
                        ' AsEnumerable makes the Where run in memory, so every row of
                        ' Delivery_Challan_Lists is read before it is filtered by Challan_ID.
                        Dim items = (From i In dc.Delivery_Challan_Lists.AsEnumerable() Where i.Challan_ID = recordId Select i).ToList()
                        If items IsNot Nothing Then
                            For Each item As Delivery_Challan_List In items
                                dc.Delivery_Challan_Lists.DeleteOnSubmit(item)
                                ' SubmitChanges runs once for each item, so every deletion is
                                ' committed separately. If a later one fails, the earlier
                                ' deletions stay in the database.
                                dc.SubmitChanges()
                            Next
                            MessageBox.Show("Delete Record Successfull.....")
                            refresh()
                        End If
                    End If
                End If
            End Sub

        Dim DeletePageGroup As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With DeletePageGroup
            .ItemLinks.AddRange({BBIRemove})
        End With


        Dim BBIEdit As New BarButtonItem
        With BBIEdit
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Edit"
            .LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        End With

        AddHandler BBIEdit.ItemClick,
            Sub(sender As System.Object,
                e8 As DevExpress.XtraBars.ItemClickEventArgs)
                If CheckRow(GridView1) Then
                    ' EditRecord reads the same row again and sets EditRecordID itself, so this
                    ' assignment gives the same value twice.
                    EditRecordID = GetRowValue(GridView1, colid)
                    EditRecord(Mode.EditRow)
                End If
            End Sub


        '''''''''''''Drop Down'''''''''''''''''''

        Dim BtnPrint1 As BarButtonItem = New BarButtonItem() With {.Caption = "Invoice"}
        ' ButtonStyle DropDown with ActAsDropDown False splits the button. Clicking the main part
        ' raises ItemClick and opens the report preview, while the arrow opens PopupMenu1, which
        ' is attached below.
        With BtnPrint1
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ' This glyph is looked up by key in ImageCollection2, while the other buttons load
            ' their images from files.
            .LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
            .ButtonStyle = BarButtonStyle.DropDown
            .ActAsDropDown = False
            .RibbonStyle = RibbonItemStyles.Large
        End With
        AddHandler BtnPrint1.ItemClick,
            Sub(sender As System.Object,
                e As DevExpress.XtraBars.ItemClickEventArgs) Reporting(JalteNix.Reporting.PRINTSHOW)
        ' PopupMenu1 holds Quick Print and the Export To sub-menu with PDF. Both lead to
        ' Reporting, so they act on the report file and not on the grid.
        Dim PopupMenu1 As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim BtnQuickPrint As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        Dim BtnExportTo As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        With BtnExportTo
            .Glyph = New Bitmap("Images\SaveHollow.png")

        End With
        ' AllowStubGlyph lets the PDF item show a placeholder glyph in place of an image.
        Dim BtnPdf As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}

        AddHandler BtnQuickPrint.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                                Reporting(JalteNix.Reporting.QUICKPRINT)
                                            End Sub
        AddHandler BtnPdf.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                         Reporting(JalteNix.Reporting.PDF)
                                     End Sub

        '''''''''''''Drop Down End'''''''''''''''''''

        Dim BtnPrintPreview As BarButtonItem = New BarButtonItem() With {.Caption = "Report"}
        ' This button acts on the grid itself, not on the report file. Its main part opens
        ' GridView1's own print preview, and its dropdown PopupMenu2 prints the grid directly.
        With BtnPrintPreview
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            .ButtonStyle = BarButtonStyle.DropDown
            .ActAsDropDown = False
        End With

        AddHandler BtnPrintPreview.ItemClick,
            Sub(sender As System.Object,
                e As DevExpress.XtraBars.ItemClickEventArgs) GridView1.ShowPrintPreview()


        'Print and PrintPreview


        Dim PopupMenu2 As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim BtnPrintPreview1 As BarButtonItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        Dim BtnExportTo1 As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        With BtnExportTo1
            .Glyph = New Bitmap("Images\SaveHollow.png")

        End With
        Dim BtnPdf1 As BarButtonItem = New BarButtonItem() With {.Caption = "PDF"}
        With BtnPdf1
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        End With


        AddHandler BtnPrintPreview1.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                                   GridView1.Print()
                                               End Sub

        ' The sub-items and popup menus are linked only after every item exists. Assigning
        ' DropDownControl is what connects each popup to its button's arrow.
        BtnExportTo1.AddItems(New BarButtonItem() {BtnPdf1})
        PopupMenu2.ItemLinks.AddRange(New BarItem() {BtnPrintPreview1})
        BtnExportTo.AddItems(New BarButtonItem() {BtnPdf})
        PopupMenu1.ItemLinks.AddRange(New BarItem() {BtnQuickPrint, BtnExportTo})
        BtnPrintPreview.DropDownControl = PopupMenu2
        BtnPrint1.DropDownControl = PopupMenu1

        ' The Action group holds Edit and both print buttons, in that order from left to right.
        Dim btnactionGroup As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With btnactionGroup
            .ItemLinks.AddRange({BBIEdit, BtnPrint1, BtnPrintPreview})
        End With

        '''''''''''''''''''''''''''''''''''''
        Dim BBIRefreash As New BarButtonItem
        With BBIRefreash
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Refresh"
            .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        End With

        Dim RefreshGroup As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With RefreshGroup
            .ItemLinks.AddRange({BBIRefreash})
        End With
        AddHandler BBIRefreash.ItemClick,
            Sub(sender7 As System.Object,
                e5 As DevExpress.XtraBars.ItemClickEventArgs) refresh()

        Dim BICS As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png")}
        With BICS
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With

        AddHandler BICS.ItemClick,
            Sub(sender2 As Object, ByVal e4 As ItemClickEventArgs)
                ' After the sort is removed, refresh re-fills the data source, so the grid rows
                ' are read again from the database.
                GridView1.ClearSorting()
                refresh()
            End Sub

        Dim BICG As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = Me.ImageCollection1.Images("GroupItems.png")}
        With BICG
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With

        AddHandler BICG.ItemClick,
            Sub(sender5 As Object, ByVal e5 As ItemClickEventArgs)
                GridView1.ClearGrouping()
                refresh()
            End Sub

        Dim BICF As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = Me.ImageCollection1.Images("FilterClear.png")}
        With BICF
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With

        AddHandler BICF.ItemClick,
            Sub(sender5 As Object, ByVal e5 As ItemClickEventArgs)
                ' Setting an empty filter string removes whatever filter the find panel or column
                ' filters had applied.
                GridView1.ActiveFilterString = ""
                refresh()
            End Sub

        Dim AdditionalGroup As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With AdditionalGroup
            .ItemLinks.AddRange({BICG, BICS, BICF})
        End With

        ' The three View check items share one pattern: a BarEditItem whose repository check
        ' editor carries the caption. The handler is attached to that editor's EditValueChanged
        ' event, so it runs on every tick or untick.
        Dim BBECanTransparent As New BarEditItem() With {.EditValue = True, .EditWidth = 110}
        With BBECanTransparent
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            ' AllowFocused False keeps the check box from taking keyboard focus, and the caption
            ' is drawn next to the box in place of a separate label.
            .Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        End With

        BBECanTransparent.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BBECanTransparent.Edit.EditValueChanged,
            Sub(sender8 As Object, e10 As EventArgs)
                ' Ticked turns fixed groups on. It starts ticked, as GridMajorProperty turns them
                ' on in Load.
                If CBool(CType(sender8, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                End If
            End Sub

        ' Starts unticked, so the footer stays hidden until the user ticks the box.
        Dim BBECanTransparentFooter As New BarEditItem() With {.EditValue = False, .EditWidth = 110}
        With BBECanTransparentFooter
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        End With
        BBECanTransparentFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BBECanTransparentFooter.Edit.EditValueChanged,
            Sub(sender9 As Object, e11 As EventArgs)
                ' Reads the editor's new value: True shows the footer.
                If CBool(CType(sender9, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                    GridView1.OptionsView.ShowFooter = True
                Else
                    GridView1.OptionsView.ShowFooter = False
                End If
            End Sub

        ' Starts ticked (EditValue True).
        Dim BBECanTransparentSmooth As New BarEditItem() With {.EditValue = True, .EditWidth = 110}
        With BBECanTransparentSmooth
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        End With
        BBECanTransparentSmooth.Edit.Appearance.BackColor = Color.Transparent
        ' This handler reads the bar item's EditValue, while the two handlers above read the
        ' sender editor's value.
        AddHandler BBECanTransparentSmooth.Edit.EditValueChanged,
            Sub(sender10 As Object, e12 As EventArgs)
                ' Inverted pairing: EditValue False turns pixel scrolling on.
                If BBECanTransparentSmooth.EditValue = False Then
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                End If
            End Sub

        Dim ViewGroup As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        With ViewGroup
            .ItemLinks.AddRange({BBECanTransparentFooter, BBECanTransparent, BBECanTransparentSmooth})
        End With


        ' vbNewLine splits the caption over two lines on the large ribbon button.
        Dim BtnSMS As New BarButtonItem() With {.Caption = "Send" & vbNewLine & "Message"}
        With BtnSMS
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .LargeGlyph = New Bitmap("Images\custom mail 2.png")

        End With
        ' BarSubItem turns Mail into a menu. Its two entries are added below with AddItems.
        Dim BtnMail As New BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        ' AllowHtmlText makes the ribbon render the size and color tags, so each entry shows a
        ' title with a gray description under it. The WordWrap settings below let that description
        ' wrap inside the menu.
        Dim BtnOnlySMS As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        Dim BtnReceiptandMessage As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartLabels.png")}

        AddHandler BtnSMS.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                         ' The SMS mode skips loading the report in Reporting and
                                         ' passes Nothing in place of a PDF stream.
                                         Reporting(JalteNix.Reporting.SMS)
                                     End Sub
        AddHandler BtnOnlySMS.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                             Reporting(JalteNix.Reporting.MAIL_RECEIPT)
                                         End Sub
        AddHandler BtnReceiptandMessage.ItemClick, Sub(sender As Object, ByVal e As ItemClickEventArgs)
                                                       Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
                                                   End Sub

        BtnOnlySMS.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        BtnReceiptandMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim BtnNotifyGroup As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' ShowCaptionButton True shows the small corner button on the Notify group. Each click
        ' builds a new popup menu with Mail Setting and SMS Setting and shows it at the current
        ' mouse position.
        AddHandler BtnNotifyGroup.CaptionButtonClick, Sub(sa As Object, ba As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
                                                          Dim settingsMenu As New PopupMenu(Startup.RibbonControl1.Manager)
                                                          Dim mailSettingButton As New BarButtonItem
                                                          Dim smsSettingButton As New BarButtonItem
                                                          With mailSettingButton
                                                              .AllowStubGlyph = False
                                                              .Caption = "Mail Setting"
                                                          End With

                                                          With smsSettingButton
                                                              .AllowStubGlyph = False
                                                              .Caption = "SMS Setting"
                                                          End With

                                                          AddHandler smsSettingButton.ItemClick,
                                                          Sub(sender2 As System.Object,
                                                          e3 As DevExpress.XtraBars.ItemClickEventArgs) RibbonClass.SMSMMANAGER()

                                                          AddHandler mailSettingButton.ItemClick,
                                                          Sub(sender1 As System.Object,
                                                             e1 As DevExpress.XtraBars.ItemClickEventArgs) Child(Email_Manager, False)
                                                          settingsMenu.AddItem(mailSettingButton)
                                                          settingsMenu.AddItem(smsSettingButton)

                                                          settingsMenu.ShowPopup(Control.MousePosition)
                                                      End Sub
        BtnMail.AddItems(New BarButtonItem() {BtnOnlySMS, BtnReceiptandMessage})
        BtnNotifyGroup.ItemLinks.AddRange(New BarItem() {BtnSMS, BtnMail})


        ' The order of this array sets the left-to-right order of the groups on the page.
        ownPage.Groups.AddRange({NewPageGroup, DeletePageGroup, btnactionGroup, RefreshGroup, ViewGroup, AdditionalGroup, BtnNotifyGroup})

        ' The category is added to the ribbon only once its page and groups are complete.
        ' Selecting ownPage then switches the ribbon to this screen's tab.
        Startup.RibbonControl1.PageCategories.Add(category)
        Startup.RibbonControl1.SelectedPage = ownPage
    End Sub

    ''' <summary>
    ''' The connection string is rebuilt on every call from the saved setting, with the XPO provider
    ''' prefix added in front. The first parameter of the first query gets _CompanyCode before Fill
    ''' runs, so each refill uses the current company code.
    ''' </summary>
    Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The body is sent back to the UI thread with Me.Invoke. The background task therefore
        ' only delays the setup until after Load has returned, and all control work still runs on
        ' the UI thread. Steps run in order: styling, ribbon page, nav bars, data fill, and
        ' finally StopAnimation.
        Task.Run(Sub()

                     Me.Invoke(Sub()
                                   GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

                                   GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                   GridView2.OptionsView.ShowColumnHeaders = False
                                   GridView2.OptionsFind.AlwaysVisible = False
                                   GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                   CreateOwnPage({"DeliveryChallan", "ctrDeliveryChallan"}, Color.FromArgb(146, 200, 152), {"Delivery Challan Item", "pagesforDeliveryChallan"})

                                   ' ApplyingNavBars reads GridView1.Columns, so the grid's
                                   ' columns must already exist at this point. It runs before
                                   ' refresh, so it does not depend on any loaded data.
                                   ApplyingNavBars()

                                   refresh()
                                   StopAnimation()
                               End Sub)
                 End Sub)

    End Sub

    ''' <summary>
    ''' The id comes from the focused row's "id" cell. When no row is focused, the value is Nothing
    ''' and CType turns it into 0, so the request ends in the message below. Any exception thrown
    ''' inside is logged and not shown to the user.
    ''' </summary>
    Function Reporting(ByVal Mode As Reporting)
        'for making these report we will need....ID

        Try
            Dim id As Integer = 0
            id = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("id")
            If id > 0 Then
                WaitStart()
                Dim x As DevExpress.XtraReports.UI.XtraReport
                Try
                    ' SMS is the only mode that skips loading the report. x stays Nothing in that
                    ' case, and the SMS branch never uses it.
                    If Mode <> JalteNix.Reporting.SMS Then

                        ' The report layout is read from a path relative to the working directory.
                        ' The filter keeps only the selected challan: for id 42 the string becomes
                        ' "id=42".
                        x = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\DeliveryChallan_Report.repx", True)
                        x.FilterString = "id=" & id.ToString
                    End If
                Finally
                    ' The wait indicator is stopped before any print, dialog or export starts,
                    ' and also when loading the report fails.
                    WaitStop()
                End Try


                Select Case Mode

                    Case JalteNix.Reporting.QUICKPRINT
                        Dim tool As ReportPrintTool = New ReportPrintTool(x)
                        tool.Print()

                    Case JalteNix.Reporting.PRINTSHOW
                        Dim tool As New ReportPrintTool(x)
                        tool.ShowPreviewDialog()

                    Case JalteNix.Reporting.MAIL_RECEIPT, JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim pdfStream As New MemoryStream
                        x.ExportToPdf(pdfStream)
                        ' The stream is rewound to position 0 after the export, so the notify form
                        ' reads the PDF from its first byte. The last argument is True only for
                        ' MAIL_RECEIPT and False for MAIL_RECEIPT_ALSO_MESSAGE.
                        pdfStream.Seek(0, SeekOrigin.Begin)
                        Child(New frmsaleinvoicenotify(id, NotifyMode.Email, pdfStream, "Delivery_Challan", Mode = JalteNix.Reporting.MAIL_RECEIPT), False)

                    Case JalteNix.Reporting.SMS
                        Child(New frmsaleinvoicenotify(id, NotifyMode.SMS, Nothing, "Delivery_Challan"), False)

                    Case JalteNix.Reporting.CSV
                        ' SaveFile receives the format name and a default name made from the
                        ' current short date text followed by the format name. It returns the
                        ' chosen path, which is used for the export and for opening the folder.
                        Dim apath As Object = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                        x.ExportToCsv(apath)
                        alert(Me.FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        Dim answer As Boolean = Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?")

                        If answer = True Then
                            ' Process.Start receives the saved file's directory as the file to
                            ' start and the file name as the argument, so the shell opens that
                            ' folder.
                            Process.Start(Path.GetDirectoryName(apath), Path.GetFileName(apath))
                        Else

                        End If

                    Case JalteNix.Reporting.IMAGE
                        ' The IMAGE, PDF and WEBPAGE branches repeat the CSV steps. Only the
                        ' export call changes.
                        Dim apath As Object = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                        x.ExportToImage(apath)
                        alert(Me.FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        Dim answer As Boolean = Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?")
                        If answer = True Then
                            Process.Start(Path.GetDirectoryName(apath), Path.GetFileName(apath))
                        Else

                        End If
                    Case JalteNix.Reporting.PDF
                        Dim apath As Object = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                        x.ExportToPdf(apath)
                        alert(Me.FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        Dim answer As Boolean = Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?")
                        If answer = True Then
                            Process.Start(Path.GetDirectoryName(apath), Path.GetFileName(apath))
                        Else

                        End If
                    Case JalteNix.Reporting.WEBPAGE
                        Dim apath As Object = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                        x.ExportToHtml(apath)
                        alert(Me.FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        Dim answer As Boolean = Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?")
                        If answer = True Then
                            Process.Start(Path.GetDirectoryName(apath), Path.GetFileName(apath))
                        Else

                        End If

                End Select
            Else
                ' Reached when the id is 0 or negative, which includes the case where no row is
                ' focused.
                Msg("Please select one row after do action")
            End If

        Catch ex As Exception
            ' The error is appended to log.txt in the Setting folder under the application's
            ' startup path. The entry holds a screen label, the exception text, and the part of
            ' the stack trace that begins at its last letter "c".
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Delivery Challan" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function


    ''' <summary>
    ''' Each time the focus moves, SqlDataSource1 is filled again with the newly focused row's id,
    ''' so its data follows the selection. Failures are only written to the log file.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Delivery Challan " & " GridView1.FocusedRowChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Builds three nav bar groups and one item per grid column. Each item's caption is the
    ''' column's FieldName, because NavBarControl1_LinkClicked looks the column up by that text.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim group1 As NavBarGroup = NavBarControl1.Groups.Add()
        group1.Caption = "Group"
        group1.LargeImage = Me.ImageCollection1.Images("GroupLevel.png")

        Dim group2 As NavBarGroup = NavBarControl1.Groups.Add()
        group2.Caption = "Sort (A-Z)"
        group2.LargeImage = Me.ImageCollection1.Images("SortUp.png")

        Dim group3 As NavBarGroup = NavBarControl1.Groups.Add()
        group3.Caption = "Sort (Z-A)"
        group3.LargeImage = Me.ImageCollection1.Images("SortDown.png")

        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim item = NavBarControl1.Items.Add()
            item.Caption = column.FieldName
            ' The column type is compared through its full type name, so only DateTime columns get
            ' the clock icon.
            If column.ColumnType.ToString = "System.DateTime" Then
                item.SmallImage = Me.ImageCollection1.Images("Time_16x16.png")
            End If

            Select Case column.FieldName.ToLower
                ' The comparison is done on lowercase text. The "id" and "company code" columns
                ' still get an item, but it is not linked into any group, so those columns cannot
                ' be grouped or sorted from here.
                Case "id", "company code"

                Case Else
                    ' The same item is linked into all three groups. Which action a click performs
                    ' depends only on the group that is active.
                    group2.ItemLinks.Add(item)
                    group3.ItemLinks.Add(item)
                    group1.ItemLinks.Add(item)
            End Select

        Next
        NavBarControl1.Groups.Add(group1)
        NavBarControl1.Groups.Add(group2)
        NavBarControl1.Groups.Add(group3)
    End Sub
    ''' <summary>
    ''' The branch is chosen by comparing the active group's caption with the captions set in
    ''' ApplyingNavBars, so renaming a group there breaks the match here. e.Link.Caption is the
    ''' column's FieldName.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If ((NavBarControl1.ActiveGroup.Caption = "Group")) Then
            ' GroupIndex 0 makes the clicked column the outermost grouping level.
            GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0
        ElseIf ((NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)")) Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf ((NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)")) Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending

        End If

    End Sub

    End Class
