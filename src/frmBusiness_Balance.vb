' Shows one company's business balances in a banded grid and, for the focused business, its ledger
' entries in a second grid and a credit/debit chart. Load builds a ribbon category whose buttons
' route to the click handlers at the end, then fills SqlDataSource1 with the company code and
' SqlDataSource2 with the id in colid2 of the focused balance row. refresh and each focus change
' repeat that fill, so the ledger side always follows the focused business. Reporting loads a
' ledger report file, narrows it to that business, then prints, previews, exports or hands it to
' the notify form by mode. deleterec removes a business and its ledger rows through the LINQ data
' context before dropping its grid row.
Imports System.Data
Imports System.Drawing
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.IO

Public Class frmBusiness_Balance
    ''' <summary>
    ''' Reloads both data sources. Each source gets the provider prefix plus the stored connection
    ''' string before it fills.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The ledger parameter is read from the focused balance row before SqlDataSource1 refills.
        ' So the ledger is loaded for the business that was focused at the moment of the call.
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub
    ''' <summary>
    ''' Builds this form's ribbon category and page and selects the page. Each array holds the
    ''' caption at index 0 and the name at index 1.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim aCategory As Ribbon.RibbonPageCategory = New Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True}
        aCategory.Name = CategoryCaptionAndName(1)
        Dim aPage As DevExpress.XtraBars.Ribbon.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        aPage.Name = PageCaptionAndName(1)
        ' Matches existing categories by name. A category left over from an earlier opening of the
        ' form is removed first, so only one copy is added back at the end.
        For Each existingCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If existingCategory.Name = aCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                ' Stops after the first match, so at most one category of that name is removed.
                Exit For
            End If
        Next
        aCategory.Pages.Add(aPage)
        '''''''''''''''''''''''''''''Page Creation Finish Here''''''''''''''''''''''''''
        '''''''''''Action Group1 Create
        Dim btnAdjust As DevExpress.XtraBars.BarButtonItem
        btnAdjust = New DevExpress.XtraBars.BarButtonItem()
        ' Every bar item takes a fresh id from the ribbon's manager, which keeps ids unique across
        ' the shared ribbon.
        btnAdjust.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnAdjust.Caption = "New"
        ' The image path is relative, so it resolves against the process's current directory. If
        ' the file is missing, the Bitmap constructor throws and the page is not built.
        btnAdjust.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler btnAdjust.ItemClick, AddressOf NewClick
        Dim page0group1_1 = New Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group1_1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnAdjust})
        Dim btnRemove As DevExpress.XtraBars.BarButtonItem
        btnRemove = New DevExpress.XtraBars.BarButtonItem()
        btnRemove.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRemove.Caption = "Remove"
        btnRemove.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler btnRemove.ItemClick, AddressOf RemoveClick
        Dim page0group1_2 = New Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group1_2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRemove})
        Dim btnConvert As DevExpress.XtraBars.BarButtonItem
        btnConvert = New DevExpress.XtraBars.BarButtonItem()
        btnConvert.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnConvert.Caption = "Adjust"
        btnConvert.LargeGlyph = New Bitmap("Images\Convert_32x32.png")
        AddHandler btnConvert.ItemClick, AddressOf AdjustClick
        ' Report is a split button. Clicking its main part opens the preview through ReportClick.
        ' Its arrow opens the popup menu built below, with Quick Print and Export To PDF.
        Dim btnOut As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        btnOut.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnOut.LargeGlyph = SharedImageCollection1.ImageSource.Images("FileInternetFax.png")
        btnOut.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        btnOut.ActAsDropDown = False
        btnOut.RibbonStyle = 1
        AddHandler btnOut.ItemClick, AddressOf ReportClick
        Dim pm As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim btnPrintShow As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnPrintShow.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPrintShow.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnPrintShow.ItemClick, AddressOf QuickPrintClick
        Dim mnuExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        mnuExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim mnuPDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DefaultBoolean.[True]}
        mnuPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler mnuPDF.ItemClick, AddressOf PdfClick
        mnuExportTo.AddItems(New DevExpress.XtraBars.BarItem() {mnuPDF})
        pm.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnPrintShow, mnuExportTo})
        ' Attaching pm as DropDownControl is what makes the arrow part of btnOut show the menu.
        btnOut.DropDownControl = pm
        Dim page0group1_3 = New Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group1_3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnConvert, btnOut})
        Dim btnRefresh As DevExpress.XtraBars.BarButtonItem
        btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        AddHandler btnRefresh.ItemClick, AddressOf RefreshClick
        Dim page0group1_4 = New Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group1_4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRefresh})
        'Filter
        Dim btnFilter = New DevExpress.XtraBars.BarSubItem With {.Caption = "Filter"}
        btnFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnFilter.LargeGlyph = New Bitmap("Images\Filter_32x32.png")
        Dim btnFilterDate As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Date") With {.AllowStubGlyph = DefaultBoolean.[True]}
        btnFilterDate.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnFilterAdvanced As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Advanced") With {.Glyph = ImageCollection1.Images("FilterNew.png")}
        btnFilterAdvanced.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")}
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearSort.ItemClick, AddressOf ClearSortClick
        Dim btnClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png")}
        btnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearGroup.ItemClick, AddressOf ClearGroupClick
        Dim btnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png")}
        btnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnClearFilter.ItemClick, AddressOf ClearFilterClick
        Dim page0group1_5 = New Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group1_5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnClearGroup, btnClearSort, btnClearFilter})
        '''''''''''GridView Group Created
        Dim repoCheck1 As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        repoCheck1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        repoCheck1.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        repoCheck1.Edit.Appearance.BackColor = Color.Transparent
        AddHandler repoCheck1.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         ' The editor's new value True turns the option on.
                                                         ' It starts True, as GridMajorProperty turns it on
                                                         ' in Load.
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[True]
                                                         Else
                                                             GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[False]
                                                         End If
                                                     End Sub
        Dim repoCheck2 As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        repoCheck2.Id = Startup.RibbonControl1.Manager.GetNewItemId
        repoCheck2.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        repoCheck2.Edit.Appearance.BackColor = Color.Transparent
        AddHandler repoCheck2.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                         ' Reads the editor's new value, with the initial
                                                         ' EditValue False.
                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub
        Dim repoCheck3 As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        repoCheck3.Id = Startup.RibbonControl1.Manager.GetNewItemId
        repoCheck3.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        repoCheck3.Edit.Appearance.BackColor = Color.Transparent
        ' Reads the bar item's own EditValue, not the sender's. It sets AllowPixelScrolling to
        ' True only when that value is False.
        AddHandler repoCheck3.Edit.EditValueChanged, Sub()
                                                         If repoCheck3.EditValue = False Then
                                                             GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[True]
                                                         Else
                                                             GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[False]
                                                         End If
                                                     End Sub
        Dim page0group2 = New Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        page0group2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {repoCheck2, repoCheck1, repoCheck3})
        Dim btnNotifyMessage As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        btnNotifyMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNotifyMessage.Caption = "Send" & vbCrLf & "Message"
        btnNotifyMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler btnNotifyMessage.ItemClick, AddressOf SendMessageClick
        '''''''''''''Mail Notify Menu Create
        ''Direct Send Mail
        Dim mnuMail As New DevExpress.XtraBars.BarSubItem
        mnuMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        mnuMail.Caption = "Mail"
        mnuMail.LargeGlyph = New Bitmap("Images\CheckNames.png")
        Dim btnOmlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DefaultBoolean.[True]}
        btnOmlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler btnOmlyReceipt.ItemClick, AddressOf OnlyReceiptClick
        Dim btnReceiptMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DefaultBoolean.[True]}
        btnReceiptMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler btnReceiptMessage.ItemClick, AddressOf ReceiptMessageClick
        btnOmlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        btnReceiptMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = CType(2, DevExpress.Utils.WordWrap)
        Dim page0group3 = New Ribbon.RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}
        ' The Notify group's caption button builds a new popup on each click, with Mail Setting
        ' and SMS Setting entries. It shows the popup at the current mouse position.
        AddHandler page0group3.CaptionButtonClick, Sub()
                                                       Dim pmNotify As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                       Dim btnMailSetting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DefaultBoolean.[True], .Caption = "Mail Setting"}
                                                       Dim btnSMSSetting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DefaultBoolean.[True], .Caption = "SMS Setting"}
                                                       AddHandler btnSMSSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                       AddHandler btnMailSetting.ItemClick, Sub() Child(My.Forms.Email_Manager, False)
                                                       pmNotify.AddItem(btnMailSetting)
                                                       pmNotify.AddItem(btnSMSSetting)
                                                       pmNotify.ShowPopup(System.Windows.Forms.Control.MousePosition)
                                                   End Sub
        mnuMail.AddItems(New DevExpress.XtraBars.BarItem() {btnOmlyReceipt, btnReceiptMessage})
        page0group3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnNotifyMessage, mnuMail})
        'End Notify Mail Menu Create
        aPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {page0group1_1, page0group1_2, page0group1_3, page0group1_4, page0group2, page0group1_5, page0group3})
        ' The category is added only after all its groups are attached, and then its page is
        ' selected.
        Startup.RibbonControl1.PageCategories.Add(aCategory)
        Startup.RibbonControl1.SelectedPage = aPage
    End Sub
    ''' <summary>
    ''' Builds the ledger report for the focused business and acts on it according to Mode. With no
    ''' business focused, it shows a message and does nothing else.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting) As Object
        Dim report As DevExpress.XtraReports.UI.XtraReport
        Dim BusinessId As Integer = 0
        ' GetRowValue reads colid2 of the focused balance row. A value of 0 or less counts as no
        ' selection.
        BusinessId = GetRowValue(AdvBandedGridView2, colid2)
        If BusinessId > 0 Then
            WaitStart()
            ' SMS mode needs no report. It is the only case below that does not touch report,
            ' which stays unset on that path.
            If Mode <> JalteNix.Reporting.SMS Then
                report = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Ledger_Report.repx", True)
                Dim db As New DataClasses1DataContext
                Dim FromDate As Date = Now
                Dim ToDate As Date = Now
                Try
                    ' The report's date range is the earliest and latest ledger date for this
                    ' company and business. Formatted as dd MMM yyyy, that is a two-digit day, an
                    ' abbreviated month and a four-digit year.
                    FromDate = (From i In db.Business_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.Identy = BusinessId Select i.Date).Min()
                    ToDate = (From i In db.Business_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.Identy = BusinessId Select i.Date).Max()
                    report.Tag = "From " & FromDate.ToString("dd MMM yyyy") & " To " & ToDate.ToString("dd MMM yyyy")
                Catch ex As Exception
                End Try
                ' For example, BusinessId 12 gives the filter string Business=12, so only that
                ' business's rows are printed.
                report.FilterString = "Business=" & BusinessId.ToString
            End If
            ' The wait covers building the report only: it is closed before any mode below prints,
            ' previews (both block until done), exports or sends, so none leaves it on screen.
            WaitStop()
            Select Case Mode
                Case JalteNix.Reporting.QUICKPRINT
                    Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    printTool.Print()
                Case JalteNix.Reporting.PRINTSHOW
                    Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    printTool.ShowPreviewDialog()
                Case JalteNix.Reporting.MAIL_RECEIPT, JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                    ' The PDF is built in memory for the notify form.
                    Dim ms As New MemoryStream
                    report.ExportToPdf(ms)
                    ' The stream is rewound after export so that the notify form reads the PDF
                    ' from its first byte.
                    ms.Seek(0, SeekOrigin.Begin)
                    ' The last argument is True only for MAIL_RECEIPT and False for
                    ' MAIL_RECEIPT_ALSO_MESSAGE.
                    Child(New frmUserBalanceNotify(BusinessId, NotifyMode.Email, ms, Mode = JalteNix.Reporting.MAIL_RECEIPT), False)
                Case JalteNix.Reporting.SMS
                    Child(New frmUserBalanceNotify(BusinessId, NotifyMode.SMS, Nothing), False)
                Case JalteNix.Reporting.CSV
                    ' The suggested file name is today's short date joined with the mode name.
                    Dim FilePath As Object = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString & JalteNix.Reporting.CSV.ToString)
                    ' An empty path from SaveFile means nothing was chosen, so no export happens
                    ' and no alert is shown.
                    If FilePath = "" Then Exit Select
                    report.ExportToCsv(FilePath)
                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        ' Starts the saved file's folder, passing the file name as the argument.
                        Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                    End If
                Case JalteNix.Reporting.IMAGE
                    ' Uses the same save, alert and open-folder steps as CSV, with the image
                    ' exporter.
                    Dim FilePath As Object = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.IMAGE.ToString)
                    If FilePath = "" Then Exit Select
                    report.ExportToImage(FilePath)
                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                    End If
                Case JalteNix.Reporting.PDF
                    ' Uses the same steps again, exporting PDF straight to the chosen path.
                    Dim FilePath As Object = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString & JalteNix.Reporting.PDF.ToString)
                    If FilePath = "" Then Exit Select
                    report.ExportToPdf(FilePath)
                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                    End If
                Case JalteNix.Reporting.WEBPAGE
                    ' Uses the same steps with the HTML exporter.
                    Dim FilePath As Object = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString & JalteNix.Reporting.WEBPAGE.ToString)
                    If FilePath = "" Then Exit Select
                    report.ExportToHtml(FilePath)
                    alert(FindForm(), Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                    End If
                Case Else
            End Select
        Else
            Msg("Please select one row after do action")
        End If
    End Function
    ''' <summary>
    ''' Sets up the ribbon and the ledger grid, then loads data. Unlike refresh, the balances fill
    ''' first, so the ledger parameter reads the row focused after that fill.
    ''' </summary>
    Private Sub frmBusiness_Balance_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CreateOwnPage({"Business Ledger", "ldguserbalance"}, Color.FromArgb(196, 101, 199), {"ledger Account", "blanacepage"})
        ' GridMajorProperty turns fixed groups on here, which is why the Fixed Group Top check
        ' starts True.
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        GridView1.OptionsView.ShowGroupedColumns = False
        StopAnimation()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
        
    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item. It throws if the column has none, and
    ''' the caller catches that.
    ''' </summary>
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return col.Summary(0).SummaryValue
    End Function
    ''' <summary>
    ''' Deletes the focused business: all its ledger rows by colid2, then its balance row by
    ''' colBusinessBalance_id, then the grid row. CheckRow guards that a row is focused.
    ''' </summary>
    Public Sub deleterec()
        If CheckRow(AdvBandedGridView2) Then
            Try
                ' The database rows go first, read from the focused row; the grid row goes last.
                Dim db As New DataClasses1DataContext
                ' AsEnumerable loads every ledger row and filters on the client. Val turns the
                ' cell value into a number for the comparison with Identy.
                For Each ledger In (From products In db.Business_Balance_Ledgers.AsEnumerable Where products.Identy = Val(GetRowValue(AdvBandedGridView2, colid2)) Select products)
                    db.Business_Balance_Ledgers.DeleteOnSubmit(ledger)
                    ' Each ledger deletion is submitted on its own. If a later step fails, rows
                    ' already deleted stay deleted.
                    db.SubmitChanges()
                Next
                Dim Obj = (From i In db.Business_Balances Where i.id = Val(GetRowValue(AdvBandedGridView2, colBusinessBalance_id)) Select i).FirstOrDefault
                ' If no balance row matches, Obj is Nothing. DeleteOnSubmit then throws,
                ' ErrorMessage reports it, and the grid row is kept.
                db.Business_Balances.DeleteOnSubmit(Obj)
                db.SubmitChanges()
                AdvBandedGridView2.DeleteSelectedRows()
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Opens the ledger form in "adjust" mode for the focused business's colid2 value.
    ''' </summary>
    Sub adjust()
        If CheckRow(AdvBandedGridView2) Then
            Child(New New_Ledger("adjust", GetRowValue(AdvBandedGridView2, colid2)), False)
        End If
    End Sub
#Region "My Layout Code..."
    ''' <summary>
    ''' Reloads the ledger for the newly focused business and then redraws the chart from the column
    ''' totals. Errors in either step are swallowed, so a failed fill still lets the chart update.
    ''' </summary>
    Private Sub AdvBandedGridView2_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles AdvBandedGridView2.FocusedRowChanged
        Try
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
            SqlDataSource2.Fill()
        Catch ex As Exception

        End Try
        Try
            ' The chart always has exactly two points, Credit and Debit, taken from the summaries
            ' of colCredit and colDebit.
            ChartControl1.Series(0).Points.Clear()
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Credit", GetTotal(colCredit)))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Debit", GetTotal(colDebit)))
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' For BandedGridColumn1 the sign is shown as a word. For example, display text -250 is drawn
    ''' as "250 Debit", 250 as "250 Credit" and 0 as "0 Credit".
    ''' </summary>
    Private Sub AdvBandedGridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView2.CustomDrawCell
        Try
            If e.Column Is BandedGridColumn1 Then
                Dim r = e.Bounds
                ' The text is drawn 5 pixels up and 5 pixels right of the cell bounds.
                r.Y -= 5
                r.X += 5
                ' The display text is compared to 0 as a number. Text that is not numeric throws,
                ' Handled stays False, and the grid draws the cell normally.
                e.Appearance.DrawString(e.Cache, IIf(e.DisplayText < 0, e.DisplayText.ToString.Replace("-", "") + " Debit", e.DisplayText.ToString.Replace("-", "") + " Credit"), r)
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "My Button Code..."
    ''' <summary>
    ''' Opens an empty ledger form with mode "" and id 0, then reloads balances first and the ledger
    ''' second, as Load does.
    ''' </summary>
    Private Sub NewClick()
        Child(New New_Ledger("", 0), False)
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' Deletes the focused business, then reloads both sources.
    ''' </summary>
    Private Sub RemoveClick()
        deleterec()
        refresh()
    End Sub
    Private Sub AdjustClick()
        adjust()
        refresh()


    End Sub
    Private Sub ReportClick()
        Reporting(JalteNix.Reporting.PRINTSHOW)
    End Sub
    Private Sub QuickPrintClick()
        Reporting(JalteNix.Reporting.QUICKPRINT)
    End Sub
    Private Sub PdfClick()
        Reporting(JalteNix.Reporting.PDF)
    End Sub

    Private Sub RefreshClick()
        refresh()
    End Sub
    ''' <summary>
    ''' Clears sorting on the ledger grid only, then reloads the data.
    ''' </summary>
    Private Sub ClearSortClick()
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub ClearGroupClick()
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub ClearFilterClick()
        ' Setting ActiveFilterString to an empty string removes the ledger grid's active filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    Private Sub SendMessageClick()
        ' SMS mode opens the notify form without building a report.
        Reporting(JalteNix.Reporting.SMS)
    End Sub
    Private Sub OnlyReceiptClick()
        Reporting(JalteNix.Reporting.MAIL_RECEIPT)
    End Sub

    Private Sub ReceiptMessageClick()
        ' Sends the receipt together with a message. The notify form receives False as its last
        ' argument in this mode.
        Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
#End Region
End Class
