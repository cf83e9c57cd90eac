' Fills one delivery challan grid row either from a tax-inclusive bill amount and a rate, or from
' a discount percentage, and then recomputes that row's tax amounts and total. Leaving the rate or
' discount box keeps the three input boxes consistent so that rate equals bill amount plus
' discount. One button turns the bill amount into a single-unit row by taking the tax out to get
' the taxable value. The other applies a percentage either per unit or to the whole line,
' depending on the focused grid column. Both then compute each tax amount from the taxable value
' and add them into the total, always on GridView1's focused row.
Imports System.IO
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Turns the bill amount and rate boxes into a one-unit line on the focused row. Both boxes
    ''' must be non-empty and numeric. Worked through with bill 1180, rate 1200 and CGST 9 plus SGST
    ''' 9: the taxable value is 1000.00, the discount is 200, CGST and SGST are 90 each, and the
    ''' total is 1180.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString.Trim() <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim d_Bill As Double = 0
                Dim d_Rate As Double = 0
                If Not Double.TryParse(txtBillAmt.Text.ToString.Trim(), d_Bill) OrElse Not Double.TryParse(txtRate.Text.ToString.Trim(), d_Rate) Then
                    MessageBox.Show("Please Enter valid numeric values.")
                    Exit Sub
                End If
                ' A focused row with zero quantity is left unchanged, but the input boxes are
                ' still cleared below.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    ' Forcing the quantity to one makes the per-unit discount and the total
                    ' discount the same number, which is why both cells receive the same value
                    ' below.
                    SetRowValue(GridView1, colQuantity, "1")
                    ' The total is first set to the typed bill amount and is overwritten at the
                    ' end by the taxable value plus the tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))
                    Dim taxableValue As Double = 0
                    ' The bill amount includes tax, so dividing by dratenex the summed CESS, IGST,
                    ' SGST and CGST rates gives the taxable value. For example, 1180 with CGST 9
                    ' and SGST 9 gives 1180 / 1.18 = 1000.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / ((1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)))
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2))

                    ' Reads the rate and taxable value back from the row cells just written, so
                    ' the discount is the amount by which the rate exceeds the pre-tax value; for
                    ' example, rate 1200 and taxable 1000.00 give 200.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    Try
                        ' Each tax amount is the taxable value × rate / 100, rounded to two
                        ' places, and is written only when that rate is non-zero. A failure in one
                        ' tax clears the three boxes but lets the later taxes and the total still
                        ' run.
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            Dim ss_IGSTAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)
                            SetRowValue(GridView1, colIGSTAmt_, ss_IGSTAmt_)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            Dim ss_CGSTAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)
                            SetRowValue(GridView1, colCGSTAmt_, ss_CGSTAmt_)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                            Dim ss_SGSTAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)
                            SetRowValue(GridView1, colSGSTAmt_, ss_SGSTAmt_)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then
                            Dim ss_CESSAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)
                            SetRowValue(GridView1, colCESSAmt_, ss_CESSAmt_)
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        ' The row total is rebuilt from the taxable value and the four tax amount
                        ' cells, so it is the sum of the rounded pieces rather than the typed bill
                        ' amount.
                        Dim ss_TotalAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, ss_TotalAmt_)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' Commits the edited cells of the focused row before the input boxes are
                    ' cleared.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                ' This clearing runs whether or not the row was updated, so a zero-quantity row
                ' still empties the boxes.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Any other failure is appended, with the handler's name, to the log file in the
            ' Setting folder under the application's startup path.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Delivery Challan WindowsUIButtonPanel2.Click" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Keeps rate = bill amount + discount when the user leaves the rate box. With a bill amount,
    ''' it derives the discount (rate 1200 and bill 1180 give 20.00). Otherwise it derives the bill
    ''' amount from the rate and an existing discount. Non-numeric text shows a message instead of
    ''' changing anything.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim() <> "" Then
                    Dim discount As Double = Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)
                    txtDis.Text = discount.ToString("F")
                End If
            Else
                If txtDis.Text.ToString.Trim <> "" Then
                    If txtRate.Text.ToString.Trim() <> "" Then
                        Dim billAmount As Double = Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)
                        txtBillAmt.Text = billAmount.ToString("F")
                    End If
                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart for the discount box. With a bill amount, it derives the rate (bill 1180 plus
    ''' discount 20 gives 1200.00). Otherwise it derives the bill amount from an existing rate minus
    ''' the discount.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtDis.Text.ToString.Trim() <> "" Then
                    Dim rate As Double = Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)
                    txtRate.Text = rate.ToString("F")
                End If
            Else
                If txtDis.Text.ToString.Trim <> "" Then
                    If txtRate.Text.ToString.Trim() <> "" Then
                        Dim billAmount As Double = Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)
                        txtBillAmt.Text = billAmount.ToString("F")
                    End If
                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub
    ''' <summary>
    ''' Applies the percentage in TextEdit13 to the focused row and then recomputes its taxes and
    ''' total. Empty or non-numeric input only shows a message. If the focused column is neither
    ''' discount column, no discount is changed, but the taxes and total are still recomputed from
    ''' the row's current taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Dim enteredPercent As Double
        If TextEdit13.Text.ToString.Trim() <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, enteredPercent) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                ' A zero quantity skips the discount update.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim unitDiscount As Double = 0
                    ' The per-unit discount is the percentage of the unit rate. For example, rate
                    ' 500 and 10% give 50; with quantity 4, the taxable value is 2000 − 200 = 1800
                    ' and the total discount is 200.
                    unitDiscount = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1rate))) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)
                    Dim taxableValue As Double = Math.Round(Convert.ToDouble((GetRowValue(GridView1, colQuantity))) * Convert.ToDouble((GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble((GetRowValue(GridView1, colQuantity)))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    ' Reads the unit discount back from the cell written above rather than reusing
                    ' the local value.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble((GetRowValue(GridView1, colQuantity))) * Convert.ToDouble((GetRowValue(GridView1, col1discount))), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim totalDiscount As Double = 0
                    ' Here the percentage is taken of the line amount (rate × quantity) and used as
                    ' the whole line's discount. For example, rate 500, quantity 4 and 10% give total
                    ' discount 200, taxable value 1800 and per-unit discount 50.
                    totalDiscount = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1rate))) * Convert.ToDouble((GetRowValue(GridView1, colQuantity))) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)
                    Dim taxableValue As Double = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1rate))) * Convert.ToDouble((GetRowValue(GridView1, colQuantity))) - totalDiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    ' The unit discount here is derived from the line total, so after rounding it
                    ' can differ slightly from the line discount; for example, a total discount of
                    ' 100 over quantity 3 gives 33.33 per unit.
                    Dim unitDiscount As Double = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                End If
            End If

            ' Each tax has its own Try. A failure clears the percentage box, tells the user and
            ' stops before the total is computed from a stale amount.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                    ' With a taxable value of 1800 and IGST 18, this writes 324.00.
                    Dim ss_IGSTAmt_ As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    SetRowValue(GridView1, colIGSTAmt_, ss_IGSTAmt_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub
            End Try

            Try
                ' CGST, SGST and CESS follow the same rule: the amount is written only when the
                ' rate is non-zero, and it is based on the taxable value set above.
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                    Dim ss_CGSTAmt_ As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) * (Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2)
                    SetRowValue(GridView1, colCGSTAmt_, ss_CGSTAmt_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub
            End Try

            Try
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                    Dim ss_SGSTAmt_ As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    SetRowValue(GridView1, colSGSTAmt_, ss_SGSTAmt_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                    Dim ss_CESSAmt_ As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    SetRowValue(GridView1, colCESSAmt_, ss_CESSAmt_)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub
            End Try

            Try
                ' For a taxable value of 1800 with CGST 9 and SGST 9 (162 each), the total is
                ' 2124.00.
                Dim ss_TotalAmt_ As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, ss_TotalAmt_)
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
            End Try
            ' Reached after the total step whether it succeeded or failed, so the percentage box
            ' is empty after every pass that gets this far.
            TextEdit13.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
End Class
