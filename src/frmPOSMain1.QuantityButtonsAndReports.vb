' Event handlers for the POS control. The plus and minus buttons change the quantity of the
' focused row in GridView5 and rebuild its weight text. Menu items open the SMS, email and report
' forms through Child. Other buttons toggle the staff panel, a shortcut overlay and the dock
' panels. Each non-empty handler wraps its work in Try and appends a labelled exception dump to
' log.txt in the Setting folder under the startup path. The shortcut pair must run in order:
' opening the overlay disables three panels, and only closing it enables them again.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraReports.UI

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Signature for handlers that take a sender and KeyEventArgs, the shape of a key-press
    ''' handler.
    ''' </summary>
    Public Delegate Sub EnterKeyEventHandler(sender As Object, e As KeyEventArgs)

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        Try
            ' Hides the staff management panel. The log label reads "POS Receipt" even though
            ' nothing here prints.
            PnlStaffManage.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub btnPlus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPlus.ButtonClick
        Try
            Dim Quantity As Integer
            ' GetRowCellValue returns Object, so the addition is late-bound and the result is
            ' narrowed to Integer. A cell holding 3 gives 4.
            Quantity = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) + 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Quantity)
            ' Builds the weight text as the quantity, followed by a space and the measure unless
            ' the measure's text is "0". With quantity 4 and measure "kg" this gives "4 kg"; with
            ' measure "0" it gives "4". IIf evaluates both branches, so the measure cell is read
            ' in either case. A Nothing measure throws on ToString after the new quantity is
            ' already written, and the catch logs it.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, Quantity.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            ' Reassigns the focused row to itself, then opens editors on visible columns 2 and 0
            ' in turn before UpdateCurrentRow posts the row. This needs at least three visible
            ' columns; with fewer, VisibleColumns(2) throws and the error is logged.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Plus" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnMinus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnMinus.ButtonClick
        Try
            Dim Quantity As Integer
            ' Mirrors the plus handler with no lower bound: 1 becomes 0, and 0 becomes -1.
            Quantity = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) - 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Quantity)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, Quantity.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Minus" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentSms.ItemClick
        Try

            ' Passes today's date as a yyyy-MM-dd string, for example 2024-03-05 style. SMS mode
            ' sends Nothing in place of an attachment stream.
            Dim Today_Date As Date = Now.Date
            Child(New FrmPosCurrentSms(Today_Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingSms.ItemClick
        Try
            Dim Today_Date As Date = Now.Date
            ' Same as the current SMS handler, but it opens the closing form.
            Child(New FrmPosClosingSms(Today_Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentEmail.ItemClick
        Try
            ' WaitStart runs before the report loads and exports. Its matching close does not
            ' happen in this handler.
            WaitStart()
            Dim report As XtraReport
            ' The relative path resolves against the process's current directory, unlike the log
            ' path, which is built from Application.StartupPath.
            report = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim Pdf = New MemoryStream()
            report.ExportToPdf(Pdf)
            ' Rewinds the stream after export, because writing leaves the position at the end.
            ' Without this, the receiving form would read zero bytes. The stream is not disposed
            ' here.
            Pdf.Seek(0, SeekOrigin.Begin)
            Dim Today_Date As Date = Now.Date
            ' Email mode passes the PDF stream as the attachment source.
            Child(New FrmPosCurrentSms(Today_Date.ToString("yyyy-MM-dd"), NotifyMode.Email, Pdf), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Current Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingEmail.ItemClick
        Try
            WaitStart()
            Dim report As XtraReport
            ' Exports the same Sale Invoice report as the current email handler, then passes it to
            ' the closing form.
            report = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim Pdf = New MemoryStream()
            report.ExportToPdf(Pdf)
            Pdf.Seek(0, SeekOrigin.Begin)
            Dim Today_Date As Date = Now.Date
            Child(New FrmPosClosingSms(Today_Date.ToString("yyyy-MM-dd"), NotifyMode.Email, Pdf), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Closing Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            ' Toggles DockPanel2 between hidden and visible. DockPanel1 is hidden immediately in
            ' both branches, so this button never shows it.
            If DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden Then
                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                DockPanel1.HideImmediately()
            Else
                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
                DockPanel1.HideImmediately()

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Visible Dock Plane" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnShortCut_Click(sender As Object, e As EventArgs) Handles btnShortCut.Click
        Try
            ' Brings the shortcut overlay to the front and disables the three main panels, so
            ' input goes only to the overlay until SimpleButton21 closes it.
            PanelControl6.Visible = True
            PanelControl6.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ShrotCut Button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            ' Reverses btnShortCut_Click: it hides the overlay and enables the same three panels.
            ' It also logs under the same label.
            PanelControl6.Visible = False
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS ShrotCut Button" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            ' The report forms in this handler and the next two are opened through Child with
            ' False, like the notification forms.
            Child(New DailyCashCounterReport(), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Daily Cash Counter Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnTodaySales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTodaySales.ItemClick
        Try
            Child(New TodaySalesRecord, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Today Sale Record Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCashCounter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashCounter.ItemClick
        Try
            Child(New CashCounterRecord, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cash Counter Record Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' This handler has no Handles clause and an empty body, so it does nothing unless it is
    ''' attached with AddHandler.
    ''' </summary>
    Private Sub hideContainerRight_Click(sender As Object, e As EventArgs)

    End Sub

End Class
