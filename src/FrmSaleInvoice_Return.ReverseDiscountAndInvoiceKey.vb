' Recomputes the discount, unit rate, tax amounts and line total of a row in GridView1 on a
' sale-invoice return, and loads an existing sale invoice into the form. A double click on
' RebtnDiscount opens FlyoutPanel3 at the cursor. Two apply handlers, which both hide that flyout
' when done, read a percentage from TextEdit14 or an amount from TextEdit15. Each rewrites the
' discount pair picked by the focused column, then recomputes the IGST, CGST, SGST and CESS
' amounts and the line total from the taxable value, which is left unchanged. Pressing Enter in
' TextEdit1 fetches an invoice by number and company, copies its header fields and fills its item
' list.
Imports System.IO
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a percentage discount from TextEdit14. Only the "1/Discount" and "Total Discount"
    ''' columns change the discount; with any other focused column only the tax and totals are
    ''' recomputed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Dim percentValue As Double
        If TextEdit14.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit14.Text.ToString, percentValue) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    ' The percentage is taken as already included in the taxable value, which is
                    ' not changed here. Example: taxable 118 at 18 gives baseValue = 100, so the discount
                    ' is 18.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    ' Per-unit discount is the removed amount spread over the quantity and is
                    ' stored unrounded. The total discount is then rebuilt from it, so rounding
                    ' happens once, at the total.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    ' Unit rate is discount plus taxable value, per unit. Example: taxable 118,
                    ' base 100 and quantity 2 give (18 + 118) / 2 = 68.
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' Here the total is set first and the per-unit discount is derived from it, which
                ' is the reverse of the "1/Discount" branch. Example: taxable 118 at 18 with
                ' quantity 4 gives a total of 18, a unit discount of 4.5 and a unit rate of 34.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)
                End If
            End If

            ' Each tax amount is taxable value times rate / 100, rounded to 2 places. A zero rate
            ' leaves the row's earlier amount in place, and that earlier amount still counts in
            ' the total below. Example: taxable 100 at IGST 18 gives 18.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                ' A failed conversion only clears the input box. The later tax blocks and the
                ' total still run.
                TextEdit14.Text = ""
            End Try

            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                ' SGST is read by field name straight from the focused row, not through
                ' GetRowValue.
                If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                ' The line total is taxable value plus all four tax amounts. Example: taxable 100
                ' with CGST 9 and SGST 9 gives 118.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            ' Clearing the box and hiding the flyout happen even when a block above failed.
            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            ' Reached on blank or non-numeric input; the grid is not touched.
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Applies a fixed amount from TextEdit15 as the discount, then recomputes tax and totals the
    ''' same way as the percentage handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Dim amountValue As Double
        If TextEdit15.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit15.Text.ToString, amountValue) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips the discount step, but the tax and total
                ' recalculation below still runs.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The entered amount is taken as the per-unit discount.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)
                    ' Example: taxable 200, quantity 4 and discount 5 give a rate of 200 / 4 + 5 =
                    ' 55 and a total discount of 20. Neither value is rounded in this branch.
                    Dim unitRate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, unitRate)
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The entered amount is the whole-line discount, rounded to 2 places. Example:
                    ' 20 on taxable 200 with quantity 4 gives a rate of 55 and a unit discount of
                    ' 5.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If

            ' The tax and total steps repeat the percentage handler's: a zero rate keeps the old
            ' amount, and a failure only clears TextEdit15.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                    Dim taxAmount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, taxAmount)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                ' Sums the taxable value and the four stored tax amounts, including any left
                ' unchanged above.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            ' The input is cleared and the flyout hidden whether or not a recomputation step
            ' failed.
            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        ' Passing False for the second argument opens the flyout without animation.
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

    ''' <summary>
    ''' On Enter, copies a stored sale invoice into this return form by its invoice number. Any
    ''' exception is appended to the log file, so nothing is shown to the user.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                Dim db As New DataClasses1DataContext()
                ' When several invoices share the number within the company, the one with the
                ' highest id is used.
                Dim sourceInvoice As Sale_Invoice = (From i In db.Sale_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

                If sourceInvoice IsNot Nothing Then
                    ' Both dates are set to now and are not copied from the source invoice.
                    DateEdit1.DateTime = Now
                    DateEdit2.DateTime = Now

                    ' Business_Name on the invoice holds the business id as text. Val turns
                    ' non-numeric text into 0, and then usually no business matches, so TextEdit2
                    ' keeps its previous value.
                    Dim business As linqBusiness = (From i In db.linqBusinesses Where i.id = Val(sourceInvoice.Business_Name) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
                    If business IsNot Nothing Then
                        TextEdit2.Text = business.Business_Name
                    End If
                    ReferenceTextEdit.Text = sourceInvoice.Reference

                    AdvanceTextEdit.EditValue = sourceInvoice.Advance
                    TextEdit6.Text = sourceInvoice.Eco__Merchant_Id
                    TextEdit5.Text = sourceInvoice.Eco__Ope__GSTTin
                    TextEdit4.Text = sourceInvoice.Shipping_Address
                    TextEdit3.Text = sourceInvoice.Billing_Address

                    ' Loads the item rows bound to the grid for this company and the found
                    ' invoice's id.
                    Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, sourceInvoice.id)
                End If
            End If
        Catch ex As Exception
            ' The log entry is the exception text followed by the tail of the stack trace,
            ' starting at its last "c".
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SaleInvoice Return TextEdit1_KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
