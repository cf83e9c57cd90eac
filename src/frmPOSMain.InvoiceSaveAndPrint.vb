' Saves the point-of-sale invoice shown on the control, then prints it. save copies grid totals
' and header values into the current Sale_Invoice row through the binding source. It then writes
' the Company, Sale_Invoice and Sale_Invoice_Item_List tables in that order, stamping the new
' invoice id on every item row before the items are written. Afterwards it may open an SMS notify
' screen, record cash tendered, call Reporting for the customer receipt and call Report_kitchen
' for token slips. Most failures are appended to Setting\log.txt under the startup path and do not
' stop later steps.
Imports System.IO
Imports System.Data.SqlClient
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Imports DevExpress.XtraReports.UI
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Runs the whole save sequence; an error outside the inner Try blocks is only logged, not
    ''' shown to the user.
    ''' </summary>
    Sub save()
        Try

            ' Each grid row gets its current Quantity copied into LastQuantity before the items
            ' are written.
            For i = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "CashAmount", 0)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "ChangeAmount", 0)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "IsUpload", False)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Salesman_ID", cmbSales.EditValue)

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            ' The invoice total is the sum of the line TotalAmt column minus the numeric value of
            ' LabelControl12's text. Val reads a leading number and gives 0 for non-numeric text,
            ' so line totals of 500 and a label of "20" store 480.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the four tax column totals, each also stored on its own
            ' below; IGST 0, SGST 9, CGST 9 and CESS 0 give 18.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

            Dim Month As String() = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            ' The month name is picked by zero-based index, so month 3 reads Month(2), "March".
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", Month(Date.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", Date.Now.Year)

            ' Each save step has its own Try. A failure is logged and shown, and the following
            ' steps still run, except after a failed invoice save. The company is saved first, then
            ' reloaded for this company code only.
            Try
                ' Validate commits any pending edit in the focused control before EndEdit pushes
                ' the binding source changes into the dataset.
                Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                ' FillBy reloads the Company table, so later reads of IsClientSms and IsToken come
                ' from the stored company row.
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try


            Try
                Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception

                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' Leaving here means no id is read, no items are written and nothing prints when
                ' the invoice header fails to save.
                Exit Sub
            End Try

            ' The id is read after the adapter update, from the row as it stands then; it goes
            ' into GblInvoiceId and into each item's InvoiceCode.
            Dim id = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            GblInvoiceId = id
            For i = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, id)
            Next
            ' Item rows are written only once they carry the invoice id; a failure here is shown,
            ' but printing still follows.
            Try
                Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

            Try
                ' IsClientSms is read through Val, so any non-zero number enables the SMS step,
                ' which also needs a non-empty _SMSAPI. Any error in this step is ignored.
                If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsClientSms")) <> 0 Then
                    If _SMSAPI.ToString <> ("") Then
                        Child(New frmsaleinvoicenotify(id, NotifyMode.SMS, Nothing), 0)
                    End If
                End If
            Catch ex As Exception

            End Try

            ' Cash tendered is asked for only for cash sales with the due-amount box checked. It
            ' is written through a separate LINQ to SQL context, found by id and company code. If
            ' no row matches, invoices(0) throws and the error is ignored.
            If ChkDueAmount.Checked AndAlso RadioGroup2.Text = "Cash" Then

                Dim invoiceDb As New DataClasses1DataContext
                ' The dialog receives the payable amount from LabelControl10. On OK, its cash and
                ' change text boxes are read directly.
                Dim dueAmountForm As New FrmDueAmount(LabelControl10.Text, 0)
                Dim dueDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, dueAmountForm)
                dueDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                If dueDialog.ShowDialog = DialogResult.OK Then
                    Try

                        ' The id is compared through Val because the binding value is an Object;
                        ' the company code filter keeps the match within this company.
                        Dim invoices = (From cust In invoiceDb.Sale_Invoices Where (cust.id = Val(id) And cust.Company_Code = _CompanyCode)).ToList
                        invoices(0).CashAmount = dueAmountForm.txtCashAmount.Text
                        invoices(0).ChangeAmount = dueAmountForm.txtChangeAmount.Text
                        invoiceDb.SubmitChanges()
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' With ChkNoPrint checked only a message appears; otherwise Reporting prints the
            ' receipt.
            If ChkNoPrint.Checked = False Then
                Reporting(id)
            Else
                Msg("Successfully Saved....")
            End If


            Try
                ' IsToken gates token printing. IsCategoryWiseToken then chooses between one slip
                ' per distinct item group and a single slip for the whole invoice.
                If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsToken")) <> 0 Then
                    If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsCategoryWiseToken")) <> 0 Then
                        Dim db As New DataClasses1DataContext
                        Dim x = From i In db.Sale_Invoice_Item_Lists.AsEnumerable Where i.Sale_Invoice.Company_Code = _CompanyCode And i.Invoice_Code = id Select i
                        Dim connection As New SqlConnection(GblConectionString)
                        Try
                            connection.Open()
                            Dim cmd As New SqlCommand()


                            ' The query joins the invoice's item lines to the item table and
                            ' returns each distinct Group once, so an invoice with three items in
                            ' two groups prints two slips.
                            Dim query = "select DISTINCT item.[Group]  from  [dbo].[Sale Invoice Item List]  left join  item on [dbo].[Sale Invoice Item List].item=item.id  where [Sale Invoice Item List].[Company Code]=@CompanyCode and [Sale Invoice Item List].[Invoice Code]=@InvoiceCode"
                            Dim dt As New DataTable
                            Dim groupConnection As New SqlClient.SqlConnection(GblConectionString)
                            groupConnection.Open()
                            Dim groupCommand As New SqlClient.SqlCommand(query, groupConnection)
                            groupCommand.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                            groupCommand.Parameters.AddWithValue("@InvoiceCode", id)

                            Using sda As SqlDataAdapter = New SqlDataAdapter(groupCommand)
                                sda.Fill(dt)
                            End Using
                            groupConnection.Close()
                            For Each row As Object In dt.Rows
                                ' Flag 0 selects the category slip for this group. If an item line
                                ' has no matching item, Group is DBNull, converting it to Long
                                ' throws, and the empty Catch ends the loop.
                                Report_kitchen(id, row("Group"), 0)
                            Next
                        Catch ex As Exception
                        Finally
                            connection.Close()
                        End Try
                    Else

                        ' GroupId 0 with flag 1 selects the single token slip covering the whole
                        ' invoice.
                        Report_kitchen(id, 0, 1)
                    End If


                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception
            ' After the full exception text, only the tail of the stack trace from its last "c"
            ' onward is appended.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Prints one kitchen token report for an invoice. A True flag builds POS_TokenPrint for the
    ''' whole invoice; False builds POS_TokenCategoryPrint limited to GroupId within the company.
    ''' After printing, it also opens a preview dialog, then disposes the print tool and the report.
    ''' </summary>
    Function Report_kitchen(ByVal id As String, ByVal GroupId As Long, ByVal flag As Boolean)
        Try
            WaitStart()
            Dim report
            If flag Then

                report = New POS_TokenPrint(id)
            Else

                report = New POS_TokenCategoryPrint(id, _CompanyCode, GroupId)
            End If

            Dim printTool As ReportPrintTool = New ReportPrintTool(report)
            ' The wait indicator stops once the report object is built, before printing starts;
            ' the outer Catch also stops it when construction fails.
            WaitStop()

            Try
                ' A print failure is logged only, and the preview below still opens.
                printTool.Print()
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Reprot Kitchen Print" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            End Try

            printTool.ShowPreviewDialog()
            printTool.Dispose()
            report.Dispose()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos  Reprot Kitchen1 Reprot" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
    ''' <summary>
    ''' Prints the customer receipt for invoice id, using the template chosen by the regposwiprint
    ''' setting read through getreg. Unknown or missing values fall back to POS_Sale_Report, the
    ''' same template as "1".
    ''' </summary>
    Function Reporting(ByVal id As Integer)
        Try
            WaitStart()
            Dim report
            Select Case getreg(_ProductName, "regposwiprint")
                Case "0"
                    report = New POS_Sale_Report_without_GST(id)
                Case "1"
                    report = New POS_Sale_Report(id)
                Case "2"
                    report = New POS_Sale_Report_without_GST_templete2(id)
                Case "3"
                    report = New POS_Sale_Report_without_GST1(id)
                Case "4"
                    report = New POS_Sale_Report_without_GST_New(id)
                Case "5"
                    report = New POS_Sale_Report_withoutSaving_gst1(id)
                Case "6"
                    report = New POS_SaleReport_with_5Pergst(id)
                Case "7"
                    report = New POS_SaleReportNEW(id)
                Case "8"
                    report = New POS_Sale_Report_without_CashCollect(id)
                Case "9"
                    report = New POS_Sale_210mm(id)
                Case "10"
                    report = New POS_SaleReport_without_gstNew(id)
                Case "11"
                    report = New POS_SaleReport_without_gst3inch(id)
                Case "12"
                    report = New POS_Sale_Report_without_FastionStore3Inch(id)
                Case "13"
                    report = New POS_Sale_ReportFationStore(id)
                Case "14"
                    report = New POS_SaleReport_with_5Pergst_2Inch(id)
                Case "15"
                    report = New POS_Sale_Report_without_GST_New2(id)
                Case Else
                    report = New POS_Sale_Report(id)
            End Select

            Dim printTool As ReportPrintTool = New ReportPrintTool(report)
            WaitStop()
            Try
                ' The print status dialog is hidden and the document is generated before Print. A
                ' checked ChkDuplicatePrint sends the same document a second time.
                printTool.PrintingSystem.ShowPrintStatusDialog = False
                report.CreateDocument(False)
                printTool.Print()
                If ChkDuplicatePrint.Checked = True Then
                    printTool.Print()
                End If

            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Reprot Print" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            End Try

            ' A preview is offered only when ChkDirectPrint is unchecked and the user answers yes;
            ' the tool and the report are disposed either way.
            If ChkDirectPrint.Checked = False Then

                If Question("Do you want to show printed report") = True Then
                    printTool.ShowPreviewDialog()

                End If
            End If
            printTool.Dispose()
            report.Dispose()
        Catch ex As Exception
            ' Stopping the wait indicator here covers failures in getreg or in building the chosen
            ' report, which happen before the WaitStop above.
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Reprot" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

End Class
