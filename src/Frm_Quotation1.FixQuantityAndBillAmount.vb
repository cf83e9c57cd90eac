' Rewrites the focused row of the quotation grid from figures the user types in, and keeps the
' three price boxes in step with one another. Each button handler treats the entered amount as
' tax-inclusive and backs out the taxable value from the row's CESS, IGST, SGST and CGST rates. It
' then derives the discount, the amount for each tax rate and a recomputed total, and writes each
' one to GridView1's focused row. Only then does it commit with UpdateCurrentRow and clear its
' inputs. The Leave handlers keep rate = bill amount + discount across txtRate, txtBillAmt and
' txtDis, which feed the second button.
Imports System.IO
Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Sets a new quantity and a tax-inclusive amount on the focused row. Traced example: quantity
    ''' 2, 1/Rate 600, amount 1180 with CGST 9 and SGST 9 gives gross 1200, taxable 1000.00, unit
    ''' discount 100, total discount 200, CGST and SGST 90 each, and total 1180.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' The amount is compared as text, so only an exact "0" is rejected there. The quantity
            ' is compared as a number, so a value like "0.00" is rejected as well.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then

                ' Gross is the undiscounted value at the row's existing unit rate, and it is used
                ' only to derive the discount below.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                ' The entered amount includes tax, so the taxable value is backed out by dividing
                ' by dratenex the summed rates. For example, 1180 with CGST 9 and SGST 9 gives
                ' 1180 / 1.18 = 1000.00.
                Dim TaxableValues As Double = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)

                ' Quantity and 1/Discount have to be written before TotalDiscount is computed,
                ' because that step reads both back from the focused row rather than from local
                ' variables.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())

                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                ' The "F" format stores the taxable value as text with two decimals, and each
                ' later tax amount is computed from that stored value.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))


                ' The unit discount is what was lost per piece between the rate-based gross and
                ' the taxable value. A taxable value above gross gives a negative discount.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - TaxableValues) / Convert.ToDouble(TextEdit9.Text.ToString), 2))

                Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                Try
                    ' Each tax amount is set only when its rate is non-zero, so a zero-rate amount
                    ' cell keeps whatever it already held, and the total below adds that value in.
                    ' A cell that won't convert to a number throws here, and only its own Try
                    ' catches it, so the remaining steps still run.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If


                Catch ex As Exception
                    ' The catch clears the inputs but does not leave the handler. The later steps
                    ' still run on the grid values.
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))

                    End If


                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))

                    End If


                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' The total is rebuilt from the stored parts and overwrites the amount written
                    ' earlier, so rounding of the parts can shift it by a cent from the typed
                    ' amount.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + _
                                                                                                                      Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' UpdateCurrentRow commits the edited row. The text boxes are cleared only after
                ' it runs.
                GridView1.UpdateCurrentRow()

                TextEdit8.Text = ""
                TextEdit9.Text = ""

            Else

                MessageBox.Show("Please Enter some value or Zero not allow.")

            End If
        Catch ex As Exception
            ' The log entry names the handler and holds the exception text. A bad quantity such as
            ' letters lands here without a message box, but the inputs are still cleared.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation1 WindowsUIButtonPanel4.Click" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            TextEdit8.Text = ""
            TextEdit9.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the focused row with a single unit sold at a tax-inclusive bill amount, using
    ''' txtRate as the unit rate. Traced example: bill 1180, rate 1500, CGST 9 and SGST 9 gives
    ''' taxable 1000.00, discount 500, CGST and SGST 90 each, and total 1180.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim d_Bill As Double = 0
                Dim d_Rate As Double = 0
                If Not Double.TryParse(txtBillAmt.Text.ToString.Trim, d_Bill) OrElse Not Double.TryParse(txtRate.Text.ToString.Trim, d_Rate) Then
                    MessageBox.Show("Please Enter valid numeric values.")
                    Exit Sub
                End If
                ' A row whose quantity is zero is skipped with no message, and the inputs are
                ' still cleared below. A quantity cell that won't convert throws to the outer
                ' catch, which logs it but leaves the boxes filled.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    ' Quantity is forced to 1, so the unit discount is also the total discount.
                    SetRowValue(GridView1, colQuantity, "1")

                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))


                    Dim TaxableValues As Double = 0

                    ' Unlike the other handler, this value is not rounded. The "F" format on the
                    ' next write is what fixes it to two decimals.
                    TaxableValues = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)

                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))


                    ' Both operands are read back from the row, so the rate and taxable value must
                    ' be stored first. The discount is measured against the taxable value, not the
                    ' bill. With rate 1500 and bill 1180 at 18%, it is 500 rather than the 320
                    ' shown in txtDis.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)

                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)


                    Try
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))

                        End If


                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' CDbl is used on the rate here, while IGST above goes through Math.Round.
                        ' Both throw on a cell that is not numeric, and the local catch absorbs
                        ' the error.
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then

                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))

                        End If


                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then

                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))

                        End If


                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + _
                                                                                     Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                        SetRowValue(GridView1, colTotalAmt_, totalAmount)


                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                ' The second clear also covers the zero-quantity path, so the boxes are emptied
                ' whether or not the row changed.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""

            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' This catch logs only. The boxes keep their contents so the entry can be corrected.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation1 WindowsUIButtonPanel2.Click" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub


    ''' <summary>
    ''' Derives whichever box is missing from the other two, so that rate = bill + discount. The
    ''' bill amount takes priority when it is filled.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    ' Example: rate 1500 with bill 1180 gives a discount of 320.00. Only
                    ' FormatException is caught, so other conversion errors leave the handler
                    ' uncaught.
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If

            ElseIf txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    ' Reached only when the bill is empty. Rate 1500 with discount 320 gives a
                    ' bill of 1180.00.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If

            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same relation as txtRate_Leave, but when the bill is present it recalculates the
    ''' rate instead of the discount.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtDis.Text.ToString.Trim <> "" Then
                    ' Example: bill 1180 plus discount 320 gives a rate of 1500.00, which replaces
                    ' what txtRate held.
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If

            ElseIf txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    ' This branch runs only with an empty bill. It backs the bill out of the rate
                    ' and discount the same way txtRate_Leave does.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If

            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

End Class
