' Handles the point-of-sale screen's buttons and options. These cover reloading today's last bill,
' saving print and payment options, opening reports, toggling the staff and due-amount panels,
' discounting all lines at once, working out change and showing camera frames. Reloading a bill
' runs from the print form, through a lookup of the invoice and its saved lines, into GridView5.
' The header totals are kept in Oldvalue, OldGrandTotal and OldInvoice, and the grid is
' recalculated after each line. The option checkboxes write "1" or "0" under regpos keys through
' setreg, the same store getreg reads for the print setting. Opening a panel disables
' PanelControl1, PanelControl3 and PanelControl12, and closing it enables them again; each handler
' except the camera one appends failures to Setting\log.txt under the startup folder instead of
' raising them.
Imports JalteNix.GlobalModule
Imports WebSocket4Net
Imports System.Windows.Forms
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Opens the sale-record print form first, with the regposwiprint setting read as a number and
    ''' a flag that is True only when the company row's IsSaleReturn equals True. The bill reload
    ''' runs after that, and only while GblSalesID is set. The form is passed to Child with False,
    ''' the same way the report buttons below open their windows.
    ''' </summary>
    Private Sub SimpleButton8_Click_1(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try
            Child(New FrmSaleRecord_Print(Val(getreg(_ProductName, "regposwiprint")), Equals(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsSaleReturn"), True)), False)

            If GblSalesID Then
                Try
                    Dim _context = New DataClasses1DataContext
                    ' The id must match Val(GblSalesID), the company must be _CompanyCode and the
                    ' invoice date must equal today's date, so a bill from an earlier day is not
                    ' found and takes the Else branch.
                    Dim saleid = _context.Sale_Invoices.Where(Function(i) i.id = Val(GblSalesID) And i.Invoice_Date = DateTime.Now.Date And i.Company_Code = _CompanyCode).FirstOrDefault()
                    If saleid IsNot Nothing Then
                        LookUpEdit1.EditValue = saleid.Business_Name
                        ' Both totals are read with .Value, so a null Total_Invoice or Grand_Total
                        ' raises here, and the inner handler logs it before any line is loaded.
                        Oldvalue = saleid.Total_Invoice.Value
                        OldGrandTotal = saleid.Grand_Total.Value
                        OldInvoice = saleid.Invoice_ID
                    Else
                        ' Clearing the flag stops a later click from retrying the same id; the
                        ' grid keeps whatever lines it already had.
                        GblSalesID = False
                        Exit Sub
                    End If
                    ' AsEnumerable makes this filter run in memory over the item rows fetched from
                    ' the database. Lines are matched by Invoice_Code against the same numeric id
                    ' used to find the invoice, not by Invoice_ID.
                    Dim lst = _context.Sale_Invoice_Item_Lists.AsEnumerable().Where(Function(i) i.Invoice_Code = Val(GblSalesID) And i.Company_Code = _CompanyCode)

                    If lst Is Nothing Then
                        Exit Sub
                    Else

                        ' The item table and the removed-line list are emptied first, so the grid
                        ' holds only the lines of the reloaded sale and the list only its removals.
                        Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                        iDeletedDictionary.Clear()
                        ' Each saved line becomes one new grid row whose columns are filled one by
                        ' one, and only after all are set is the row committed.
                        ' LeaveOrEditvalueEvent, rr and gettingoverallvalues then run, so each
                        ' pass sees the rows added so far. With no saved lines the grid stays
                        ' empty and GblSale is left as it was; with three lines those calls run
                        ' three times.
                        For Each savedLine In lst
                            GridView5.AddNewRow()
                            SetRowValue(GridView5, colItem, savedLine.Item)
                            SetRowValue(GridView5, colDescription, savedLine.Description)
                            SetRowValue(GridView5, colType, savedLine.Type)
                            SetRowValue(GridView5, GridColumn1, savedLine.HSN_SAC)
                            SetRowValue(GridView5, colQuantity, savedLine.Quantity)
                            ' GridColumn2 and GridColumn3 take _1_Rate and _1_Discount;
                            ' GridColumn3 is also the column the all-item discount below
                            ' overwrites.
                            SetRowValue(GridView5, GridColumn2, savedLine._1_Rate)
                            SetRowValue(GridView5, GridColumn3, savedLine._1_Discount)

                            SetRowValue(GridView5, colTotalDiscount, savedLine.Total_Discount)
                            SetRowValue(GridView5, colTaxableValues, savedLine.Taxable_Values)
                            SetRowValue(GridView5, colCGST, savedLine.CGST)

                            SetRowValue(GridView5, colCGSTAmt_, savedLine.CGST_Amt_)
                            SetRowValue(GridView5, colSGST, savedLine.SGST)
                            SetRowValue(GridView5, colSGSTAmt_, savedLine.SGST_Amt_)
                            SetRowValue(GridView5, colIGST, savedLine.IGST)
                            SetRowValue(GridView5, colIGSTAmt_, savedLine.IGST_Amt_)
                            SetRowValue(GridView5, colCESS, savedLine.CESS)
                            SetRowValue(GridView5, colCESSAmt_, savedLine.CESS_Amt_)
                            SetRowValue(GridView5, colTotalAmt_, savedLine.Total_Amt_)
                            SetRowValue(GridView5, colInvoiceCode, savedLine.Invoice_Code)
                            SetRowValue(GridView5, colLastQuantity, savedLine.Last_Quantity)

                            SetRowValue(GridView5, colweightfrommachine, savedLine.weightfrommachine)
                            SetRowValue(GridView5, stablerate, savedLine.stablerate)
                            SetRowValue(GridView5, colposweight, savedLine.posweight)
                            SetRowValue(GridView5, colmesure, savedLine.mesure)
                            SetRowValue(GridView5, colsaving, savedLine.saving)

                            SetRowValue(GridView5, colGSTDiscount, savedLine.GSTDiscount)
                            SetRowValue(GridView5, colWithoutGSTRate_New, savedLine.WithoutGSTRate_New)
                            SetRowValue(GridView5, colwithoutGSTTotal, savedLine.withoutGSTTotal)
                            SetRowValue(GridView5, colB2cTaxable, savedLine.B2cTaxable)
                            SetRowValue(GridView5, ColSalesman_ID, savedLine.Salesman_ID)
                            SetRowValue(GridView5, ColGujaratiName, savedLine.GujaratiName)
                            SetRowValue(GridView5, ColSell_Include_Tax, savedLine.Sell_IncludeTax)
                            LeaveOrEditvalueEvent()
                            GridView5.UpdateCurrentRow()
                            rr()
                            gettingoverallvalues()
                            GblSale = True
                        Next
                    End If


                Catch ex As Exception
                    ' Failures while reloading are logged here under their own label, with the
                    ' message and the stack trace from its last "c" onward. The outer handler
                    ' below receives failures from opening the print form.
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " POS Parkes btnUnpark" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " POS Last Billing " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Writes the choice as the string "1" or "0" under regposDuplicatePrint for _ProductName on
    ''' every change, with no separate save step; the other option boxes here follow the same scheme
    ''' with their own keys.
    ''' </summary>
    Private Sub ChkDuplicatePrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDuplicatePrint.CheckedChanged
        Try
            If ChkDuplicatePrint.Checked Then
                setreg(_ProductName, "regposDuplicatePrint", "1")
            Else
                setreg(_ProductName, "regposDuplicatePrint", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkDuplicatePrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub ChkDirectPrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDirectPrint.CheckedChanged
        Try
            If ChkDirectPrint.Checked Then
                setreg(_ProductName, "regposDirectPrint", "1")
            Else
                setreg(_ProductName, "regposDirectPrint", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkDirectPrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub ChkPayOption_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPayOption.CheckedChanged
        Try
            If ChkPayOption.Checked Then
                setreg(_ProductName, "regposPayOption", "1")
            Else
                setreg(_ProductName, "regposPayOption", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkPayOption.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' regposNoPrint and regposDirectPrint are separate keys, and neither handler clears the other
    ''' box, so both can be stored as "1" at the same time.
    ''' </summary>
    Private Sub ChkNoPrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkNoPrint.CheckedChanged
        Try
            If ChkNoPrint.Checked Then
                setreg(_ProductName, "regposNoPrint", "1")
            Else
                setreg(_ProductName, "regposNoPrint", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkNoPrint.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub ChkQuickCust_CheckedChanged(sender As Object, e As EventArgs) Handles ChkQuickCust.CheckedChanged
        Try
            If ChkQuickCust.Checked Then
                setreg(_ProductName, "regposQuickCust", "1")
            Else
                setreg(_ProductName, "regposQuickCust", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkQuickCust.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the daily cash counter report through Child with False, as the print form and the
    ''' staff report are opened.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Try
            Child(New DailyCashCounterReport(), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Daily Cash Counter Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Showing the staff panel brings it to the front before making it visible and disables the
    ''' three main panels so that input goes only to it. It then resets the panel's fields with
    ''' Clear_StaffManage and puts focus in ComboBoxEdit1. Hiding the panel enables the three main
    ''' panels again.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Try
            If PnlStaffManage.Visible Then
                PnlStaffManage.Visible = False
                PanelControl3.Enabled = True
                PanelControl1.Enabled = True
                PanelControl12.Enabled = True
            Else
                PnlStaffManage.BringToFront()
                PnlStaffManage.Visible = True
                PanelControl3.Enabled = False
                PanelControl1.Enabled = False
                PanelControl12.Enabled = False
                Call Clear_StaffManage()
                ComboBoxEdit1.Focus()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Try
            Child(New StaffMasterRpt_Pos(), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Report" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Applies one percentage from the flyout to every grid line, turning it into a per-unit
    ''' discount. For rate 50, quantity 4 and 10 percent, A is 200 and r is 20, t is 180, and Tot is
    ''' 200 minus 180 = 20, so GridColumn3 gets 20 / 4 = 5. An empty percentage counts as 0, which
    ''' writes a discount of 0 on each line.
    ''' </summary>
    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        Try
            Dim allItemDiscountPer As New FrmDiscountAllItemWisePer()
            EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)
            ' The flyout opens over the host form in message-box style, and ShowDialog blocks
            ' until it closes; the grid changes only when the result is OK.
            Dim flyout = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, allItemDiscountPer)
            flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            Dim Result = flyout.ShowDialog()
            If Result = DialogResult.OK Then
                If GridView5.DataRowCount = 0 Then
                    Exit Sub
                End If
                For i As Integer = 0 To GridView5.DataRowCount - 1
                    Dim A As String = GridView5.GetRowCellValue(i, colWithoutGSTRate_New) * GridView5.GetRowCellValue(i, colQuantity)
                    Dim r As String = IIf(A = "", 0, A) * IIf(allItemDiscountPer.sdiscount.Text = "", 0, allItemDiscountPer.sdiscount.Text) / 100
                    Dim t As String = IIf(A = "", 0, A) - r

                    Dim Tot As String = IIf(A = "", 0, A) - t

                    GridView5.SetRowCellValue(i, GridColumn3, Tot / GridView5.GetRowCellValue(i, colQuantity))

                    ' Each row is focused, and its editor is shown on visible column 2 and then on
                    ' visible column 0, before UpdateCurrentRow commits it. This way the new
                    ' discount is posted row by row rather than left pending in the grid.
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()

                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()
                    GridView5.UpdateCurrentRow()
                Next
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS SimpleButton17_Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Minimizes the host form while the dashboard is shown modally. ShowDialog blocks until the
    ''' dashboard closes, and the host is then maximized whatever its state was before.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        Try
            Me.FindForm.WindowState = FormWindowState.Minimized
            Dim Dash = New DashBoard()
            Dash.ShowDialog()
            Me.FindForm.WindowState = FormWindowState.Maximized
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  BarButtonItem9.ItemClick" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub TextEdit6_TextChanged(sender As Object, e As EventArgs) Handles txtCashAmount1.TextChanged
        Try
            txtChangeAmount1.Text = Convert.ToDouble(txtCashAmount1.Text) - Convert.ToDouble(txtTAmout.Text)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  TextEdit6_TextChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Closes the due-amount panel and re-enables the three main panels; SimpleButton22 below does
    ''' exactly the same.
    ''' </summary>
    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs) Handles SimpleButton26.Click
        Try
            PnlDueAmount.Visible = False
            PanelControl12.Enabled = True
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton26.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton22_Click_1(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Try
            PnlDueAmount.Visible = False
            PanelControl12.Enabled = True
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton22.Click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same "1" or "0" scheme as the other options, under regposDueAmount.
    ''' </summary>
    Private Sub ChkDueAmount_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDueAmount.CheckedChanged
        Try
            If ChkDueAmount.Checked Then
                setreg(_ProductName, "regposDueAmount", "1")
            Else
                setreg(_ProductName, "regposDueAmount", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  ChkDueAmount.CheckedChanged" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Not wired with Handles, so it runs only after being added to a video source's NewFrame
    ''' event, which raises it off the screen's thread. Every exception, out-of-memory included, is
    ''' swallowed without logging, so a frame that fails is skipped and the next one is handled
    ''' normally.
    ''' </summary>
    Public Sub FinalFrame_NewFrame(sender As Object, eventArgs As NewFrameEventArgs)
        Try
            ' The frame is cloned so the picture box keeps an image of its own that outlives this
            ' event. The box is changed on the screen's thread, which paints it, and the image it
            ' showed before is disposed there.
            Dim frame = DirectCast(eventArgs.Frame.Clone(), Bitmap)
            pictureBox1.BeginInvoke(New MethodInvoker(Sub()
                                                          Dim previous = pictureBox1.Image
                                                          pictureBox1.Image = frame
                                                          If previous IsNot Nothing Then previous.Dispose()
                                                      End Sub))
            eventArgs.Frame.Dispose()
        Catch ex As OutOfMemoryException
        Catch ex As Exception
        End Try
    End Sub

 
End Class
