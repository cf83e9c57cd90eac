' Lists sale returns for the current company in GridView1 and shows the focused return's items in
' GridView2. A ribbon page drives editing, printing, export and notification. Load runs on the UI
' thread through Invoke: it styles both grids, builds the ribbon page, fills the nav bar from
' GridView1's columns, and then calls refresh to query SqlDataSource2 by _CompanyCode. Each change
' of focused row reloads SqlDataSource1 with that row's id. The print, export and message buttons
' all go through Reporting, which reads the focused row's id, builds a Sale_Retrun_ReportNew for
' it unless sending an SMS, and hands the result to a print tool, a file or frmsaleinvoicenotify.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI

Public Class SaleInvoice_Return


    ''' <summary>
    ''' Opens FrmSaleInvoice_Return1 in the given mode for the focused return, and does nothing when
    ''' CheckRow rejects the focused row. EditRecordID is set from the colid cell before the form is
    ''' constructed, and refresh reloads the list once Child returns.
    ''' </summary>
    Public Function EditRecord(ByVal action As Mode) As Object
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New FrmSaleInvoice_Return1(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Opens FrmSaleInvoice_Return in NewRow mode without checking for a row, because a new return
    ''' needs no selection. The list is reloaded after Child returns.
    ''' </summary>
    Public Function NewRecord() As Object
        Dim RowHandle As Integer = GridView1.FocusedRowHandle
        Child(New FrmSaleInvoice_Return(Mode.NewRow), False)
        refresh()
    End Function
    ''' <summary>
    ''' Builds this form's ribbon category and page and adds them to Startup.RibbonControl1. Each
    ''' array holds the caption at index 0 and the name at index 1; for example, {"Sale Return",
    ''' "pagesforsaleReturn"} gives the page the caption "Sale Return". Every bar item takes its Id
    ''' from the manager's GetNewItemId, so the ids do not clash with items already on the ribbon.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()

        ' Add Invoice Tab
        Dim BtnTabCategory As RibbonPageCategory
        Dim BtnTab As RibbonPage
        BtnTabCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        With BtnTabCategory
            .AutoStretchPageHeaders = True
            .Name = CategoryCaptionAndName(1)
        End With
        BtnTab = New RibbonPage(PageCaptionAndName(0))
        BtnTab.Name = PageCaptionAndName(1)

        ' A category with the same name, left by an earlier call, is removed first, so reopening
        ' this form does not add a second copy. The loop exits right after the removal, so the
        ' collection is not enumerated further after it has changed.
        For Each C As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If C.Name = BtnTabCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(C)
                Startup.RibbonControl1.Pages.Remove(BtnTab)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = BtnTab
        BtnTabCategory.Pages.Add(BtnTab)

        'Invoice Group
        Dim Btnnew As New BarButtonItem
        With Btnnew
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "New"
            ' Glyph files are loaded by relative path, so they resolve against the process's
            ' current directory. If a file is missing, the Bitmap constructor throws and the page
            ' is not built.
            .LargeGlyph = New Bitmap("Images\Version_32x32.png")
        End With
        ' NewRecord takes no arguments, but Visual Basic's relaxed delegate conversion still lets
        ' it handle ItemClick; its return value is discarded.
        AddHandler Btnnew.ItemClick, AddressOf NewRecord
        Dim BtnInventory1 As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory1.ItemLinks.AddRange({Btnnew})

        Dim BtnDelete As New BarButtonItem
        With BtnDelete
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Remove"
            .LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        End With
        AddHandler BtnDelete.ItemClick, Sub()
                                        End Sub
        Dim BtnInventory2 As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory2.ItemLinks.AddRange({BtnDelete})

        Dim btnEdit As New BarButtonItem
        With btnEdit
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Edit"
            .LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        End With
        ' The edit action runs only when CheckRow accepts the focused row; EditRecord then opens
        ' that return in EditRow mode.
        AddHandler btnEdit.ItemClick, Sub()
                                          If CheckRow(GridView1) Then
                                              EditRecordID = GetRowValue(GridView1, colid)
                                              EditRecord(Mode.EditRow)
                                          End If
                                      End Sub
        ' Clicking the main part of the Invoice button previews the focused return, because
        ' ActAsDropDown is False. Its arrow opens pmnu, which is filled further down with Quick
        ' Print and the Export To sub-menu.
        Dim BtnSaleInvoice As New BarButtonItem() With {.Caption = "Invoice"}
        With BtnSaleInvoice
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
            .ActAsDropDown = False
            .RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        End With
        AddHandler BtnSaleInvoice.ItemClick, Sub()
                                                 Reporting(JalteNix.Reporting.PRINTSHOW)
                                             End Sub

        ' Drop Down List Report
        Dim pmnu As New PopupMenu(Startup.RibbonControl1.Manager)
        ' Quick Print sends the focused return's report straight to the printer, without a
        ' preview.
        Dim btnSaleInvoicePrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        With btnSaleInvoicePrint
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Glyph = New Bitmap("Images\PrintListRange (2).png")
        End With
        AddHandler btnSaleInvoicePrint.ItemClick, Sub()
                                                      Reporting(JalteNix.Reporting.QUICKPRINT)
                                                  End Sub

        ' Export Item Start 
        Dim bsiExportItems = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bsiExportItems.Glyph = New Bitmap("Images\SaveHollow.png")

        ' PDF goes through Reporting, which asks for a file location and writes the report there.
        Dim btnSalePDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        With btnSalePDF
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
        End With
        AddHandler btnSalePDF.ItemClick, Sub()
                                             Reporting(JalteNix.Reporting.PDF)
                                         End Sub
        ' Export Item End

        ' Drop Down List Reports
        Dim BtnReport As New BarButtonItem() With {.Caption = "Report"}
        With BtnReport
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            .ActAsDropDown = False
        End With
        ' Report previews the grid itself, not the return's document. Its drop-down, pmnu1, prints
        ' the grid directly.
        AddHandler BtnReport.ItemClick, Sub()
                                            Me.GridView1.ShowPrintPreview()
                                        End Sub
        ' Drop Down List Report
        Dim pmnu1 As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnPurchasePrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        With btnPurchasePrint
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Glyph = New Bitmap("Images\PrintListRange (2).png")
        End With
        AddHandler btnPurchasePrint.ItemClick, Sub()
                                                   Me.GridView1.Print()
                                               End Sub


        ' Export Item Start 
        Dim bsiExportItems1 = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bsiExportItems1.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim btnPurchasePDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        With btnPurchasePDF
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        End With

        bsiExportItems1.AddItems({btnPurchasePDF})
        ' Export Item End
        pmnu1.ItemLinks.AddRange({btnPurchasePrint})
        ' The menus are filled only here, after every item exists. pmnu lists Quick Print and then
        ' Export To for the Invoice button, and pmnu1 holds the grid print for Report.
        bsiExportItems.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnSalePDF})
        pmnu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnSaleInvoicePrint, bsiExportItems})
        BtnReport.DropDownControl = pmnu1
        BtnSaleInvoice.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        BtnSaleInvoice.DropDownControl = pmnu
        'End Drop Down List Reports

        Dim BtnInventory3 As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory3.ItemLinks.AddRange({btnEdit, BtnReport, BtnSaleInvoice})

        ' Group Refresh
        Dim BtnRefresh As New BarButtonItem
        With BtnRefresh
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Refresh"
            .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        End With
        Dim BtnInventory4 As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory4.ItemLinks.AddRange({BtnRefresh})
        ' Refresh re-runs the list query for the current company.
        AddHandler BtnRefresh.ItemClick, Sub()
                                             refresh()
                                         End Sub

        'Additional Group

        Dim btnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png")}
        With btnClearSort
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
        End With

        ' Each Clear action resets one grid setting and then reloads the data.
        AddHandler btnClearSort.ItemClick, Sub()
                                               Me.GridView1.ClearSorting()
                                               refresh()
                                           End Sub

        Dim btnClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = Me.ImageCollection1.Images("GroupItems.png")}
        With btnClearGroup
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
        End With

        AddHandler btnClearGroup.ItemClick, Sub()
                                                Me.GridView1.ClearGrouping()
                                                refresh()
                                            End Sub
        Dim btnClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = Me.ImageCollection1.Images("FilterClear.png")}
        With btnClearFilter
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
        End With
        AddHandler btnClearFilter.ItemClick, Sub()
                                                 ' An empty filter string removes the active filter
                                                 ' from GridView1.
                                                 Me.GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub
        Dim BtnInventory6 As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory6.ItemLinks.AddRange({btnClearGroup, btnClearSort, btnClearFilter})


        'Fixed Group Top
        Dim mBL As New BarEditItem()
        With mBL
            ' This box starts checked, as GridMajorProperty turns fixed groups on in Load; the
            ' handler below reads the editor's new value.
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            ' AllowFocused set to False stops the check box from taking keyboard focus when it is
            ' clicked in the ribbon.
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        End With
        mBL.Edit.Appearance.BackColor = Color.Transparent
        AddHandler mBL.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                      Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                  Else
                                                      Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                  End If
                                              End Sub
        'Footer
        Dim mBLFooter As New BarEditItem()
        With mBLFooter
            .EditValue = False
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        End With
        mBLFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler mBLFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                            Me.GridView1.OptionsView.ShowFooter = True
                                                        Else
                                                            Me.GridView1.OptionsView.ShowFooter = False
                                                        End If
                                                    End Sub

        'scolling
        Dim mBLscroll As New BarEditItem()
        With mBLscroll
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        End With
        mBLscroll.Edit.Appearance.BackColor = Color.Transparent
        AddHandler mBLscroll.Edit.EditValueChanged, Sub()
                                                        If mBLscroll.EditValue = False Then
                                                            Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                        Else
                                                            Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                        End If
                                                    End Sub
        ' The View group shows Show Footer, Fixed Group Top and Smooth Scrolling in that order,
        ' which is not the order they are built in.
        Dim BtnInventory7 As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory7.ItemLinks.AddRange({mBLFooter, mBL, mBLscroll})

        ' Notify: the credit note by SMS, or by e-mail with or without the mail-merge message.
        Dim BtnSms As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler BtnSms.ItemClick, Sub() Reporting(JalteNix.Reporting.SMS)
        Dim BtnMailOnly As New BarButtonItem(Startup.RibbonControl1.Manager, "Only Receipt")
        ' Only Receipt passes MAIL_RECEIPT, which Reporting turns into True for the notify form's
        ' last argument; Receipt With Message leads to False.
        AddHandler BtnMailOnly.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT)
        Dim BtnMailMessage As New BarButtonItem(Startup.RibbonControl1.Manager, "Receipt With Message")
        AddHandler BtnMailMessage.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
        Dim BtnMail As New BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
        BtnMail.AddItems({BtnMailOnly, BtnMailMessage})
        Dim BtnInventory8 As New RibbonPageGroup("Notify") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        BtnInventory8.ItemLinks.AddRange({BtnSms, BtnMail})

        ' The page shows its groups in exactly this order.
        BtnTab.Groups.AddRange({BtnInventory1, BtnInventory3, BtnInventory4, BtnInventory7, BtnInventory6, BtnInventory8})


        ' The category is added to the ribbon only after its page and all groups are in place.
        Startup.RibbonControl1.PageCategories.Add(BtnTabCategory)
    End Sub

    ''' <summary>
    ''' Reloads the return list. The XPO provider prefix is placed before the stored SQL Server
    ''' connection string. The first parameter of the first query is set to _CompanyCode, so only
    ''' that company's returns are loaded. Fill runs the query on the calling thread.
    ''' </summary>
    Public Sub refresh()
        Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource2.Fill()
    End Sub
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Task.Run only defers the work. Invoke sends it back to the UI thread, where every
        ' control call here must run, and the background task waits until it finishes. The grids
        ' are styled before the ribbon page and nav bar are built, ApplyingNavBars reads
        ' GridView1's columns, and StopAnimation runs last, after the first refresh.
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                   GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                   ' These GridView2 settings come after GridMajorProperty, so
                                   ' they take effect over whatever that call set.
                                   Me.GridView2.OptionsView.ShowColumnHeaders = False
                                   Me.GridView2.OptionsFind.AlwaysVisible = False
                                   Me.GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                   CreateOwnPage({"InvoiceReturn", "ctrinvsaleReturn"}, Color.FromArgb(146, 200, 152), {"Sale Return", "pagesforsaleReturn"})
                                   ApplyingNavBars()
                                   refresh()
                                   StopAnimation()
                               End Sub)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Runs one output action for the focused return. An id of 0 or less only shows a message; a
    ''' cell value of Nothing converts to 0 and takes this path. The catch only appends the
    ''' exception to Setting\log.txt under the startup path, under a "Sale Invoice" header, and
    ''' shows nothing to the user.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting) As Object
        Try
            ' The id is read by the field name "id" from the grid's main view, not through colid.
            Dim Rowid As Integer = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("id")
            If Rowid > 0 Then
                WaitStart()
                Dim report As XtraReport
                Try
                    ' An SMS needs no document, so report stays Nothing in that mode. The SMS
                    ' branch below does not use it.
                    If Mode <> JalteNix.Reporting.SMS Then
                        report = New Sale_Retrun_ReportNew(Rowid)
                    End If
                Finally
                    ' The wait indicator is closed before any dialog or export opens, so it does
                    ' not stay over the dialog, and also when building the report fails.
                    WaitStop()
                End Try

                Select Case Mode
                    Case JalteNix.Reporting.QUICKPRINT
                        Dim tool As New ReportPrintTool(report)
                        tool.Print()
                    Case JalteNix.Reporting.PRINTSHOW
                        Dim tool As New ReportPrintTool(report)
                        tool.ShowPreviewDialog()
                    Case JalteNix.Reporting.MAIL_RECEIPT, JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory and rewound to position 0, so the notify
                        ' form reads it from the start. The last argument is True only for
                        ' MAIL_RECEIPT; for example, Receipt With Message passes False.
                        Dim memoryStream As New MemoryStream()
                        report.ExportToPdf(memoryStream)
                        memoryStream.Seek(0, SeekOrigin.Begin)
                        Child(New frmsaleinvoicenotify(Rowid, NotifyMode.Email, memoryStream, "Sale_Invoice_Return", Mode = JalteNix.Reporting.MAIL_RECEIPT), False)
                    Case JalteNix.Reporting.SMS
                        Child(New frmsaleinvoicenotify(Rowid, NotifyMode.SMS, Nothing, "Sale_Invoice_Return"), False)

                    Case JalteNix.Reporting.CSV
                        ' SaveFile receives the type name and a default name made of the short
                        ' date followed by the type name. The path it returns is where the export
                        ' is written.
                        Dim exportFile = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString + JalteNix.Reporting.CSV.ToString)
                        report.ExportToCsv(exportFile)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")

                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper + "?") Then
                            ' Process.Start is given the folder as the program to start and the
                            ' file name as its argument.
                            System.Diagnostics.Process.Start(Path.GetDirectoryName(exportFile), Path.GetFileName(exportFile))
                        End If

                    Case JalteNix.Reporting.IMAGE

                        Dim exportFile = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.IMAGE.ToString)
                        report.ExportToImage(exportFile)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper + "?") Then
                            System.Diagnostics.Process.Start(Path.GetDirectoryName(exportFile), Path.GetFileName(exportFile))
                        End If

                    Case JalteNix.Reporting.PDF

                        Dim exportFile = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString + JalteNix.Reporting.PDF.ToString)
                        report.ExportToPdf(exportFile)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper + "?") Then
                            System.Diagnostics.Process.Start(Path.GetDirectoryName(exportFile), Path.GetFileName(exportFile))
                        End If

                    Case JalteNix.Reporting.WEBPAGE
                        Dim exportFile = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.WEBPAGE.ToString)
                        report.ExportToHtml(exportFile)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper + "?") Then
                            System.Diagnostics.Process.Start(Path.GetDirectoryName(exportFile), Path.GetFileName(exportFile))
                        End If

                End Select

            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The log entry holds the exception text, followed by the part of the stack trace from
            ' its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Loads the focused return's items by setting the first query parameter of SqlDataSource1 to
    ''' the colid value of the newly focused row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            ' On a failure the item grid is hidden, so it never shows another return's items.
            Me.SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            Me.SqlDataSource1.Fill()
            ' Visible is set back to True after every successful load, so one failure does not
            ' keep the item grid hidden afterwards.
            GridView2.GridControl.Visible = True
        Catch ex As Exception
            GridView2.GridControl.Visible = False
            Msg(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the nav bar with three groups: Group, Sort (A-Z) and Sort (Z-A). Each links one item
    ''' per GridView1 column, captioned with the column's FieldName. NavBarControl1_LinkClicked
    ''' depends on these group captions and on each item caption being equal to the FieldName.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim navigationGroup As NavBarGroup = NavBarControl1.Groups.Add()
        navigationGroup.Caption = "Group"
        navigationGroup.LargeImage = Me.ImageCollection1.Images("GroupLevel.png")
        Dim navigationGroup1 As NavBarGroup = NavBarControl1.Groups.Add()
        navigationGroup1.Caption = "Sort (A-Z)"
        navigationGroup1.LargeImage = Me.ImageCollection1.Images("SortUp.png")

        Dim navigationGroup2 As NavBarGroup = NavBarControl1.Groups.Add()
        navigationGroup2.Caption = "Sort (Z-A)"
        navigationGroup2.LargeImage = Me.ImageCollection1.Images("SortDown.png")

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim item As NavBarItem = NavBarControl1.Items.Add()
            item.Caption = col.FieldName
            ' DateTime columns get a clock icon; the check compares the full name of the column's
            ' type.
            If col.ColumnType.ToString = "System.DateTime" Then
                item.SmallImage = Me.ImageCollection1.Images("Time_16x16.png")
            End If

            ' Field names are lowercased before matching, so columns such as "Id" or "Company
            ' Code" are also left out of all three groups. Items are still created for them, but
            ' they have no links.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    navigationGroup1.ItemLinks.Add(item)
                    navigationGroup2.ItemLinks.Add(item)
                    navigationGroup.ItemLinks.Add(item)
            End Select
        Next
        NavBarControl1.Groups.Add(navigationGroup)
        NavBarControl1.Groups.Add(navigationGroup1)
        NavBarControl1.Groups.Add(navigationGroup2)
    End Sub

    ''' <summary>
    ''' Applies the clicked column to GridView1 according to the caption of the active group. Group
    ''' makes the column grouping level 0, and the two Sort groups set its sort order. Columns is
    ''' indexed by the link caption, which ApplyingNavBars set to the FieldName. A click in any
    ''' other group does nothing.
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

End Class
