' Shows each bank's balance as a tile in TileView1 and the focused bank's ledger entries in
' AdvBandedGridView1, with a ribbon page for reports, filters and edits. Loading builds the ribbon
' page, sets up the ledger grid, fills the balances and banks for _CompanyCode, then loads the
' ledger for the focused tile. Every change of tile focus refills the ledger from the bank value
' of that tile. The report actions put the same bank value into the shared report's query
' parameter before printing, previewing or exporting. The filter actions set the ledger grid's
' filter string, and the date filter is also saved so Reapply can restore it.
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Public Class frmBank_Balance
    ''' <summary>
    ''' One report instance serves print, preview and export, so each of them overwrites its first
    ''' query parameter before use.
    ''' </summary>
    Dim Report As New Bank_Ledger_Report
    Dim dateDialog As New DateBetween
    ''' <summary>
    ''' Stays empty until a date filter is accepted. Clear does not reset it, so Reapply can restore
    ''' a filter that was cleared.
    ''' </summary>
    Dim LastQueryFilter As String = ""
    ''' <summary>
    ''' Loaded on first use in ItemCustomize and then shared by every Credit tile, so the file is
    ''' read only once.
    ''' </summary>
    Private bankTileImage As System.Drawing.Image
    Public Sub QuickPrint()
        If CheckRow(TileView1) Then
            ' Points the report's query at the bank of the chosen tile so it prints only that
            ' bank's entries.
            Report.SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(TileView1, colbank)
            Using ReportPrintTool As New ReportPrintTool(Report)
                WaitStop()
                ReportPrintTool.Print()
            End Using
        End If
    End Sub

    Public Sub PrintShow()
        If CheckRow(TileView1) Then
            Report.SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(TileView1, colbank)
            Using ReportPrintTool As New ReportPrintTool(Report)

                WaitStop()
                ReportPrintTool.ShowPreviewDialog()
            End Using
        End If
    End Sub

    Public Sub Export(format As String)
        If CheckRow(TileView1) Then
            ' The ribbon passes lower-case extensions such as ".pdf", and the comparisons below
            ' use the upper-case form.
            format = format.ToUpper
            Report.SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(TileView1, colbank)
            ' The suggested name comes from the row's id. An empty result from SaveFile skips the
            ' whole export.
            Dim FileName As Object = SaveFile(format, GetRowValue(TileView1, colid))
            If FileName <> "" Then
                Try
                    WaitStart()
                    If format = ".PDF" Then
                        Report.ExportToPdf(FileName)
                    ElseIf format = ".JPG" Then
                        Report.ExportToImage(FileName)
                    ElseIf format = ".HTML" Then
                        Report.ExportToHtml(FileName)
                    ElseIf format = ".XLS" Then
                        Report.ExportToXls(FileName)
                    End If
                    WaitStop()
                    ' The dot is stripped for display, so ".PDF" appears as "PDF Exported !".
                    alert(Me.FindForm, format.Replace(".", "") + " Exported !", format.Replace(".", "").ToUpper + " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " + format.Replace(".", "").ToUpper + "?") Then
                        ' Starts the folder path as the process, with the file name passed as its
                        ' argument.
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(FileName), Path.GetFileName(FileName))
                    End If
                Catch ex As Exception
                    ' Any export or open failure goes to ErrorMessage instead of escaping the
                    ' ribbon click.
                    ErrorMessage(ex)
                End Try
            End If
        End If
    End Sub

    Public Sub FilterByDate()
        If XtraDialog.Show(dateDialog, "Date Filter", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            ' Both bounds are inclusive. The dates are written as #…# literals from the two
            ' editors' DateTime values.
            AdvBandedGridView1.ActiveFilterString = String.Format("[date] >= #{0}# and [date] <= #{1}#", dateDialog.DateEdit1.DateTime, dateDialog.DateEdit2.DateTime)
            ' Saved only when the dialog returns OK, so Reapply replays the last accepted range.
            LastQueryFilter = String.Format("[date] >= #{0}# and [date] <= #{1}#", dateDialog.DateEdit1.DateTime, dateDialog.DateEdit2.DateTime)
        End If
    End Sub

    Public Sub FilterNormally(ByVal str As String)
        ' Single quotes are doubled so the value stays inside the quoted literal, e.g. it's
        ' becomes [type] = 'it''s'.
        AdvBandedGridView1.ActiveFilterString = String.Format("[type] = '{0}'", Replace(str, "'", "''"))
    End Sub

    Public Sub Reapplay()
        If LastQueryFilter = "" Then
            Msg("There're no recent filter history available!")
        Else
            AdvBandedGridView1.ActiveFilterString = LastQueryFilter
        End If
    End Sub

    Public Sub Advanced()
        ' Opens the grid's filter editor with the date column as its starting column.
        AdvBandedGridView1.ShowFilterEditor(colDate)
    End Sub

    Public Sub Clear()
        AdvBandedGridView1.ActiveFilterString = ""
    End Sub

    ''' <summary>
    ''' Styles only tiles whose GridColumn1 text contains "Credit". It adds the bank image, bold
    ''' blue text in the second element and a blue background in the third. Any error, such as an
    ''' empty cell, is swallowed so one bad tile does not stop the rest.
    ''' </summary>
    Private Sub TileView1_ItemCustomize(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs)
        Try
            If TileView1.GetRowCellValue(e.RowHandle, GridColumn1).ToString.Contains("Credit") Then
                ' The path is relative, so it is resolved from the process's working directory.
                If bankTileImage Is Nothing Then bankTileImage = New System.Drawing.Bitmap("Images\bb.png")
                e.Item.Elements(0).Image = bankTileImage
                ' The leading spaces push the bank name clear of the image, which is aligned
                ' middle-left.
                e.Item.Elements(0).Text = "        " + TileView1.GetRowCellDisplayText(e.RowHandle, colbank).ToString
                e.Item.Elements(0).ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
                e.Item.Elements(1).Appearance.Normal.ForeColor = System.Drawing.Color.FromArgb(37, 119, 176)
                e.Item.Elements(1).Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
                e.Item.Elements(2).Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(37, 119, 176)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TileView1_RowCountChanged(sender As Object, e As EventArgs)
        ' Passes the tile view's data row count up to the main form.
        Startup.CountChanged(TileView1.DataRowCount)
    End Sub

    Public Function GetTotal(ByVal col As GridColumn)
        ' Reads the first summary item of the column. A column without one throws, which the
        ' RowCountChanged caller catches.
        Return col.Summary(0).SummaryValue
    End Function

    Public Sub adjust()
        If CheckRow(TileView1) Then
            ' Opens the ledger entry screen in "adjust" mode for the chosen bank, then reloads the
            ' balances.
            Child(New New_Bank_Ledger("adjust", GetRowValue(TileView1, colbank)), False)
            Refreshdbms()
        End If
    End Sub

    ''' <summary>
    ''' The screen's own ribbon page, as the other screens build theirs: each button runs one of the jobs above.
    ''' </summary>
    Public Sub CreateOwnPage()
        ' Existing headers are hidden before this screen's own category is added and selected.
        HideAllHeader()
        Dim manager = Startup.RibbonControl1.Manager
        Dim customCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory("Bank Balance", Color.FromArgb(196, 101, 199), True) With {.AutoStretchPageHeaders = True, .Name = "ldgbankbalance"}
        Dim customPage As New DevExpress.XtraBars.Ribbon.RibbonPage("Balance") With {.Name = "bankbalancepage"}
        customCategory.Pages.Add(customPage)
        ' Each button gets a fresh item id from the shared bar manager and runs its job on click.
        Dim Button = Function(caption As String, job As Action) As DevExpress.XtraBars.BarButtonItem
                         Dim item As New DevExpress.XtraBars.BarButtonItem(manager, caption) With {.Id = manager.GetNewItemId}
                         AddHandler item.ItemClick, Sub() job()
                         Return item
                     End Function
        Dim Group = Function(caption As String, items As DevExpress.XtraBars.BarItem()) As DevExpress.XtraBars.Ribbon.RibbonPageGroup
                        Dim g As New DevExpress.XtraBars.Ribbon.RibbonPageGroup(caption) With {.ShowCaptionButton = False, .AllowTextClipping = False}
                        g.ItemLinks.AddRange(items)
                        Return g
                    End Function
        ' A click on Report shows the preview; its arrow opens Quick Print and the exports.
        Dim xreportItems = Button("Report", AddressOf PrintShow)
        xreportItems.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        ' With ActAsDropDown off, clicking the button body runs PrintShow and only the arrow opens
        ' the menu.
        xreportItems.ActAsDropDown = False
        Dim ReportExportSubItem As New DevExpress.XtraBars.BarSubItem(manager, "Export To")
        For Each ext In {".pdf", ".jpg", ".html", ".xls"}
            ' Each button passes its own extension, e.g. ".pdf" gives the caption "PDF" and calls
            ' Export(".pdf").
            ReportExportSubItem.AddItem(Button(ext.Substring(1).ToUpper, Sub() Export(ext)))
        Next
        Dim Report_PopupMenuControl As New DevExpress.XtraBars.PopupMenu(manager)
        Report_PopupMenuControl.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Button("Quick Print", AddressOf QuickPrint), ReportExportSubItem})
        xreportItems.DropDownControl = Report_PopupMenuControl
        customPage.Groups.AddRange({Group("Action", {Button("Adjust", AddressOf adjust), Button("Remove", AddressOf remove), xreportItems}),
                                    Group("Filter", {Button("Date Filter", AddressOf FilterByDate), Button("Reapply", AddressOf Reapplay), Button("Advanced", AddressOf Advanced), Button("Clear Filter", AddressOf Clear)}),
                                    Group("Refresh", {Button("Refresh", AddressOf Refreshdbms)})})
        Startup.RibbonControl1.PageCategories.Add(customCategory)
        ' Selecting the page makes this screen's ribbon the visible one as soon as it loads.
        Startup.RibbonControl1.SelectedPage = customPage
    End Sub

    Private Sub frmBank_Balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateOwnPage()
        GridMajorProperty(AdvBandedGridView1, False, GridDesign.SimpleWithHeader, True)
        AdvBandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        AdvBandedGridView1.OptionsView.ShowColumnHeaders = False
        AdvBandedGridView1.OptionsView.ShowBands = False
        AdvBandedGridView1.OptionsFind.AllowFindPanel = False
        AdvBandedGridView1.OptionsFind.AlwaysVisible = False
        AdvBandedGridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
        ' Both tables are limited to the current _CompanyCode.
        Bank_BalanceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Bank_Balance, _CompanyCode)
        BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
        StopAnimation()

        ' Called directly so the ledger matches whichever tile is focused once the data is in
        ' place.
        TileView1_FocusedRowChanged_1(Nothing, Nothing)
    End Sub
    Public Sub remove()
        If CheckRow(TileView1) Then
            ' The row leaves the view first. Validate and EndEdit then commit pending edits so
            ' that Update writes the deletion. If Update fails, the error is shown but the row
            ' stays removed from the view.
            TileView1.DeleteSelectedRows()
            Try
                Me.Validate()
                Me.BankBalanceBindingSource.EndEdit()
                Me.Bank_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Bank_Balance)
                TileView1_FocusedRowChanged_1(Nothing, Nothing)
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub

    Public Sub Refreshdbms()
        ' Reloads the balances only, not the banks table, then refreshes the ledger for the
        ' focused tile.
        Bank_BalanceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Bank_Balance, _CompanyCode)
        TileView1_FocusedRowChanged_1(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Replaces the text of the type column with a 32×32 icon per known type. Setting e.Handled
    ''' stops the default text from being drawn. Unknown types keep their default drawing over the
    ''' already filled background.
    ''' </summary>
    Private Sub AdvBandedGridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView1.CustomDrawCell
        Try
            If e.Column Is colType Then
                ' The background is filled first so the icon sits on the cell's normal appearance.
                e.Appearance.FillRectangle(e.Cache, e.Bounds)
                Dim value As Object = AdvBandedGridView1.GetRowCellValue(e.RowHandle, colType)
                If value = "Receipt" Then
                    ' Centred by subtracting half the icon size: a cell at X=100 with width 80
                    ' gives 100+40−16=124, so the icon spans 124–156 around the centre at 140.
                    ' Each draw loads the file from disk and disposes it afterwards.
                    Using img As New System.Drawing.Bitmap("Images\Receipt.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                ElseIf value = "Opening..." Then
                    Using img As New System.Drawing.Bitmap("Images\TimeInsert.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                ElseIf value = "Sale" Then
                    Using img As New System.Drawing.Bitmap("Images\sale.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                ElseIf value = "Adjust" Then
                    Using img As New System.Drawing.Bitmap("Images\GroupBackgroundRemovalMode.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                ElseIf value = "Expenses" Then
                    Using img As New System.Drawing.Bitmap("Images\GroupControlsGallery.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                ElseIf value = "Credit (Payment)" Then
                    Using img As New System.Drawing.Bitmap("Images\GroupWorkflowSummaryActions.png")
                        e.Graphics.DrawImage(img, New System.Drawing.Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 16, e.Bounds.Y + e.Bounds.Height / 2 - 16, 32, 32))
                    End Using
                    e.Handled = True
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub AdvBandedGridView1_RowCountChanged(sender As Object, e As EventArgs) Handles AdvBandedGridView1.RowCountChanged
        Try
            ' Shows the grid's credit and debit summaries, e.g. "Credit 500 | Debit 200". Errors
            ' from missing summaries are ignored.
            SetPersonallyMessage("Credit " + GetTotal(colCredit1).ToString + " | Debit " + GetTotal(colDebit1).ToString)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TileView1_FocusedRowChanged_1(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles TileView1.FocusedRowChanged
        Try
            ' Val turns the focused tile's bank value into the number the ledger query filters on.
            ' Failures are shown as a plain message.
            Bank_Balance_LedgerTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Bank_Balance_Ledger, Val(TileView1.GetFocusedRowCellValue(colbank)))
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub
End Class
