' Handlers on the POS user control that start a new sale invoice, reset the current bill, show tax
' totals, exit or minimize the application, and filter the product tiles. The four tile views
' TileView1, TileView3, TileView4 and TileView5 are kept in step: each filter handler writes the
' same column filter to all four, so a category, brand, tag or name choice shows the same items in
' whichever view is on screen. Column filters on different columns combine, while the name box
' first wipes every active filter. Each handler catches its own exceptions and appends the handler
' name, the message and a tail of the stack trace to log.txt in the Setting folder under the
' startup path, rather than letting them surface.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click


        Try

            ' The item list is cleared before the new invoice row is added, so lines from the
            ' previous bill are not carried into it.
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            SaleInvoiceBindingSource.AddNew()
            ' AddNew makes the new row the binding source's current row, which is the row these
            ' helper calls write to; the ID comes from GETCODE and both dates start at the current
            ' time.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)

            Dim dc As New DataClasses1DataContext
            Dim userid As Integer
            ' Looks for the walk-in "Visitor" record of the current company, matching on either
            ' the user name or the business name; FirstOrDefault yields 0 when no record matches.
            userid = (From i In dc.linqBusinesses
                      Where (i.User_Name = "Visitor" Or i.Business_Name = "Visitor") And i.Company_Code = _CompanyCode
                      Select i.id).FirstOrDefault


            ' When no Visitor record exists the lookup keeps its previous value instead of being
            ' set to 0.
            If userid <> 0 Then
                LookUpEdit1.EditValue = userid

            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton9.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub PanelControl4_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl4.Paint
        Try
            ' Redrawn on every paint so the one-pixel silver border stays around the panel's
            ' client area after resizing or invalidation.
            ControlPaint.DrawBorder(e.Graphics, PanelControl4.ClientRectangle, Color.Silver, ButtonBorderStyle.Solid)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS PanelControl4_Paint" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton6_Click_2(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Try
            ' Each tax line is the total of its grid column from GetTotal, one per line; for
            ' example, totals of 18, 0, 0 and 0 read "IGST 18", "CGST 0", "SGST 0" and "CESS 0".
            Dim action = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction() With {
    .Caption = "Tax Details!",
    .Description = "IGST " & GetTotal(colIGSTAmt_).ToString & vbNewLine & "CGST " & GetTotal(colCGSTAmt_).ToString & vbNewLine & "SGST " & GetTotal(colSGSTAmt_).ToString & vbNewLine & "CESS " & GetTotal(colCESSAmt_).ToString}

            ' The single OK command returns Yes, but the result of the dialog is not read.
            action.Commands.Add(New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With {
             .Text = "OK", .Result = DialogResult.Yes})

            Dim p = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties()
            p.ButtonSize = New Size(100, 40)
            p.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox

            ' The flyout is shown over the form that hosts this control, which FindForm returns.
            DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me.FindForm(), action, p
          )
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton6_Click_2" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub GridLookUpEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit3.EditValueChanged

        Try

            ' Brands are refilled using the colid2 value of the row focused in GridView1, so the
            ' brand lookup reflects the chosen category before any filter is applied.
            BrandTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Brand, GridView1.GetFocusedRowCellValue(colid2))
            ' Emptying the name box fires its change handler when it held text, and that handler
            ' clears all active filters on the four views. This runs before the category filter
            ' below, so the earlier brand, tag and name filters are dropped and only the new
            ' category filter remains.
            TextEdit1.Text = ""
            Try

                ' The id is inserted unquoted, so a focused id of 7 gives "[Product Type] = 7".
                ' With no focused row the value is Nothing, ToString throws, and the inner catch
                ' logs it without affecting the brand refill above.
                TileView1.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
                TileView3.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
                TileView4.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
                TileView5.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & GridView1.GetFocusedRowCellValue("id").ToString & "")
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit3.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit3_EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridLookUpEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit2.EditValueChanged

        Try
            ' Only the Brand column filter is replaced, so an existing category or tag filter
            ' still applies alongside it; the id comes from the lookup's own popup view.
            TileView1.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit2.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Clearing the active filter strings removes the category, brand and tag column
            ' filters as well, so after typing only the name filter is left.
            TileView1.ActiveFilterString = ""
            TileView3.ActiveFilterString = ""
            TileView4.ActiveFilterString = ""
            TileView5.ActiveFilterString = ""
            ' The name filter follows every change: names containing the text are shown, and an
            ' empty box gives '%%', which matches every non-null name.
            TileView1.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView3.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView4.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            TileView5.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS textEdit1.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridLookUpEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridLookUpEdit1.KeyDown
        Try
            ' Other keys are ignored; on Enter, belvivex runs and focus is put back on the lookup
            ' so the next entry can follow without a click.
            If e.KeyCode = Keys.Enter Then
                belvivex()
                GridLookUpEdit1.Focus()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit1_KeyDown" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridLookUpEdit5_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit5.EditValueChanged
        Try
            ' The tag id is read from the row focused in GridView2 and replaces only the Tag
            ' column filter on all four views.
            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit5.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridLookUpEdit4_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit4.EditValueChanged
        Try
            ' Applies the same Tag filter from GridView2's focused row as the GridLookUpEdit5
            ' handler, so either lookup sets an identical filter.
            TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
            TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Tag] = " & GridView2.GetFocusedRowCellValue("id").ToString & "")
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit4_EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Try
            ' The discount is set on the invoice row and then read back from it, so the label
            ' shows the value the row actually stores.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", 0)
            LabelControl12.Text = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString

            ' Selecting and deleting every row empties the bill grid; rr runs only after the rows
            ' are gone.
            GridView5.SelectAll()
            GridView5.DeleteSelectedRows()
            rr()
            TextEdit2.Focus()
            ' Resetting these globals puts the screen back into the state of a fresh sale, with no
            ' sale ID held.
            GblSalesID = 0
            GblSale = False
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton4_Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        Try
            ' Each shutdown step has its own Try with an empty catch, so a failure in stopping the
            ' thread or the frame source does not stop the steps after it or the exit.
            Try
                If Not scaleWatchThread Is Nothing Then
                    ' Abort can raise ThreadAbortException, which has its own empty catch so it is
                    ' absorbed here.
                    scaleWatchThread.Abort()
                End If
            Catch Tex As ThreadAbortException
            Catch ex As Exception
            End Try

            Try
                FinalFrame.Stop()
                ' The NewFrame handler is detached after stopping so that no frame events reach
                ' this control while the application closes.
                RemoveHandler FinalFrame.NewFrame, AddressOf FinalFrame_NewFrame
            Catch ex As Exception
            End Try

            Application.Exit()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton7_Click_1" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click

        Try
            ' A user control cannot be minimized itself, so the window state of its hosting form
            ' is changed.
            Me.FindForm.WindowState = FormWindowState.Minimized
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton10_Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridLookUpEdit4_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GridLookUpEdit4.ButtonClick
        Try
            ' Only the Delete button of the editor is handled; other button kinds fall through
            ' unchanged.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
                Try
                    GridLookUpEdit4.Text = ""
                    ' A new empty ColumnFilterInfo removes the Tag filter alone, leaving any
                    ' category, brand or name filter on the views in place.
                    TileView1.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView3.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView4.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView5.Columns("Tag").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                Catch ex As Exception
                    System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit4.EditValueChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit4_Properties_ButtonClick" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub GridLookUpEdit2_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles GridLookUpEdit2.ButtonClick
        Try
            ' Mirrors the tag clear button: the text is emptied and only the Brand column filter
            ' is removed from all four views.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
                Try
                    GridLookUpEdit2.Text = ""
                    TileView1.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView3.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView4.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                    TileView5.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
                Catch ex As Exception
                    System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit2..Properties.ButtonClick" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GridLookUpEdit2_Properties_ButtonClick" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
