Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Spreadsheet

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub CmbOrder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged
        Try
            ' Any text other than these two, including empty, removes the Item Name sort from all
            ' four views. Each view must have an "Item Name" column. The views are set in order,
            ' so a failure part way leaves the earlier ones changed.
            If CmbOrder.Text = "Ascending" Then
                TileView1.Columns("Item Name").SortOrder = ColumnSortOrder.Ascending
                TileView3.Columns("Item Name").SortOrder = ColumnSortOrder.Ascending
                TileView4.Columns("Item Name").SortOrder = ColumnSortOrder.Ascending
                TileView5.Columns("Item Name").SortOrder = ColumnSortOrder.Ascending
            ElseIf CmbOrder.Text = "Descending" Then
                TileView1.Columns("Item Name").SortOrder = ColumnSortOrder.Descending
                TileView3.Columns("Item Name").SortOrder = ColumnSortOrder.Descending
                TileView4.Columns("Item Name").SortOrder = ColumnSortOrder.Descending
                TileView5.Columns("Item Name").SortOrder = ColumnSortOrder.Descending
            Else
                TileView1.Columns("Item Name").SortOrder = ColumnSortOrder.None
                TileView3.Columns("Item Name").SortOrder = ColumnSortOrder.None
                TileView4.Columns("Item Name").SortOrder = ColumnSortOrder.None
                TileView5.Columns("Item Name").SortOrder = ColumnSortOrder.None
            End If
        Catch ex As Exception
            ' AppendAllText creates log.txt if missing but throws when the Setting folder under
            ' the startup path does not exist. An exception here escapes the handler.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub CmbLayout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLayout.SelectedIndexChanged
        Try
            ' Exactly one of the four grids is left visible. Any unmatched text, including empty,
            ' falls back to GridControl1.
            If CmbLayout.Text = "LayOut2" Then
                GridControl6.Visible = True
                GridControl1.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut3" Then
                GridControl7.Visible = True
                GridControl6.Visible = False
                GridControl1.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut4" Then
                GridControl8.Visible = True
                GridControl7.Visible = False
                GridControl6.Visible = False
                GridControl1.Visible = False
            Else
                GridControl1.Visible = True
                GridControl6.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            Panel1.Visible = True
            ' Only parked invoices for _CompanyCode are loaded. Panel1 is shown before the fill,
            ' so a failing fill leaves it visible while the other panels stay enabled.
            ParkTableAdapter.Fill(DrateNex_OfficeDataSet.Park, _CompanyCode)

            Panel1.BringToFront()
            ' Disabling these three panels keeps the main screen from taking input while the
            ' overlay is up.
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Child(New StaffMasterRpt_Pos, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            ' Toggles the staff panel. Clear_StaffManage runs only when opening, so each open
            ' starts from a cleared panel.
            If PnlStaffManage.Visible = True Then
                PnlStaffManage.Visible = False
            Else
                PnlStaffManage.BringToFront()
                PnlStaffManage.Visible = True
                Clear_StaffManage()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Try
            ' Re-enables the same three panels that the overlays disable, so whichever overlay was
            ' open, the main screen takes input again.
            PnlStaffManage.Visible = False
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnPlus_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPlus.ButtonClick
        Try
            ' The cell value is an Object, so the +1 is late-bound. An empty (DBNull) quantity
            ' makes the addition throw, and the click is only logged. Example: quantity 2 with
            ' measure "kg" becomes 3, and the weight cell shows "3 kg". With measure "0" it shows
            ' just "3".
            Dim qty As Double = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) + 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, qty)
            ' IIf evaluates both branches, so the measure cell is read even when it is "0". A null
            ' measure makes ToString throw before the weight is written, after the quantity has
            ' already been changed.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, qty.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            ' VisibleColumns(2) needs at least three visible columns, otherwise the index throws
            ' and the row is left uncommitted. The editor ends up open on the first visible
            ' column.
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            ' Posts the changed quantity and weight from the focused row to its data source.
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Plus" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnMinus_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnMinus.ButtonClick
        Try
            ' No lower bound is applied here. A quantity of 1 becomes 0, and 0 becomes -1. The
            ' weight text follows the same format as the plus button, e.g. "0 kg".
            Dim qty As Double = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) - 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, qty)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, qty.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Minus" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentSms_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCurrentSms.ItemClick
        Try
            Dim d = Now.Date
            ' Formatting and reparsing yields today's date at midnight, the same value as d.
            Child(New FrmPosCurrentSms(CDate(d.ToString("yyyy-MM-dd")), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current SMS" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingSms_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClosingSms.ItemClick
        Try
            Dim d = Now.Date
            Child(New FrmPosClosingSms(CDate(d.ToString("yyyy-MM-dd")), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing SMS" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCurrentEmail.ItemClick
        Try
            WaitStart()
            ' This path is relative to the current working directory, not Application.StartupPath
            ' as the log file is, so it depends on the process's working folder.
            Dim report As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim ms As New MemoryStream()
            '' export the created report to the MemoryStream. 
            report.ExportToPdf(ms)
            ' Rewinds the stream after export. Without this, the position stays at the end and a
            ' reader of the PDF gets no bytes. The stream is handed to the form and not disposed
            ' here.
            ms.Seek(0, System.IO.SeekOrigin.Begin)
            Dim d = Now.Date
            Child(New FrmPosCurrentSms(CDate(d.ToString("yyyy-MM-dd")), NotifyMode.Email, ms), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current Email" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClosingEmail.ItemClick
        Try
            WaitStart()
            Dim report As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim ms As New MemoryStream()
            '' export the created report to the MemoryStream. 
            report.ExportToPdf(ms)
            ms.Seek(0, System.IO.SeekOrigin.Begin)
            Dim d = Now.Date
            Child(New FrmPosClosingSms(CDate(d.ToString("yyyy-MM-dd")), NotifyMode.Email, ms), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing Email" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            ' Any state other than AutoHide, including Hidden, takes the second branch and becomes
            ' AutoHide. DockPanel1 is hidden in both cases.
            If DockPanel2.Visibility = DockVisibility.AutoHide Then
                DockPanel2.Visibility = DockVisibility.Visible
                DockPanel1.HideImmediately()
            Else
                DockPanel2.Visibility = DockVisibility.AutoHide
                DockPanel1.HideImmediately()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Visible Dock Plane" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnShortCut_Click(sender As Object, e As EventArgs) Handles btnShortCut.Click
        Try
            ' Shown on top with the main panels disabled. SimpleButton21 reverses exactly these
            ' steps.
            PanelControl6.Visible = True
            PanelControl6.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ShrotCut Button" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            PanelControl6.Visible = False
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ShrotCut Button" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            Child(New DailyCashCounterReport, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Daily Cash Counter Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnTodaySales_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTodaySales.ItemClick
        Try
            Child(New TodaySalesRecord, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Today Sale Record Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCashCounter_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCashCounter.ItemClick
        Try
            Child(New CashCounterRecord, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cash Counter Record Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnSalesMan_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnSalesMan.ButtonClick
        Try
            Dim ctl As New Salesman_Select
            EditRecordInvoiceID = CStr(GetRowValue(GridView5, colQuantity))
            Dim flyoutDialog0 As FlyoutDialog = New FlyoutDialog(Me.FindForm(), ctl)
            flyoutDialog0.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            If flyoutDialog0.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The salesman is written only when the dialog returns OK. A cancelled dialog
                ' leaves the row unchanged. EditValue may be Nothing if no salesman was picked.
                SetRowValue(GridView5, ColSalesman_ID, ctl.cmbSales.EditValue)
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                ' Commits the salesman ID to the bound row. Without this, the value stays pending
                ' in the view.
                GridView5.UpdateCurrentRow()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Sales Man Entry" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub BtnDayEndProcess_Click(sender As Object, e As EventArgs) Handles BtnDayEndProcess.Click
        Try
            ' FrmDayEndProcess receives GblCashAmount as it stands when constructed. Fill_SaleAmt
            ' runs first, so any change it makes to that value is included.
            Fill_SaleAmt()
            Child(New FrmDayEndProcess(GblCashAmount), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Day End Process" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
