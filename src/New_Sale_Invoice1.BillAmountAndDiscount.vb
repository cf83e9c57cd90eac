' Turns figures typed beside the sale invoice grid into discount, taxable value, GST and total
' amounts on the grid's focused row. One panel button starts from a tax-inclusive bill amount and
' a rate and books the line as a single unit. Another applies a percentage discount to whichever
' discount column has focus. The Leave handlers of the rate and discount boxes fill in the third
' of bill amount, rate and discount from the other two before the first button is pressed. Both
' buttons write cells one at a time and read earlier results back from the row, so each step
' depends on those before it, and both clear their input boxes when done.
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try

            ' Both boxes must hold text. Otherwise the user is asked for a value and nothing is
            ' written to the grid.
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then

                Dim parsed_ As Double
                ' parsed_ is only a probe: the two TryParse calls check that both boxes are
                ' numeric, and the values are converted again where they are used below.
                If Not Double.TryParse(txtBillAmt.Text.Trim, parsed_) OrElse Not Double.TryParse(txtRate.Text.Trim, parsed_) Then
                    MessageBox.Show("Please enter a valid number.")
                    Exit Sub
                End If

                ' An empty cell throws here and the outer Catch ends the click with no message.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    ' The whole bill is booked as one unit, which is why the unit discount and the
                    ' total discount end up equal further down.
                    SetRowValue(GridView1, colQuantity, "1")

                    ' The bill amount is only a provisional total. It is overwritten at the end by
                    ' the sum of taxable value and tax amounts, which can differ from it by
                    ' rounding.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))

                    Dim taxableValue As Double = 0

                    ' Backs tax out of the tax-inclusive bill by dividing by one plus the sum of
                    ' all four rates. Bill 1180 with CGST 9, SGST 9, IGST 0 and CESS 0 gives 1180
                    ' / 1.18 = 1000.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)

                    ' Stored as text with two decimals, so later steps read back the rounded
                    ' figure rather than taxableValue itself.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' Discount is the rate minus the taxable value, both read back from the row,
                    ' so this must follow the two writes above. Rate 1200 against taxable 1000
                    ' gives 200.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)

                    SetRowValue(GridView1, col1discount, unitDiscount)

                    ' With quantity forced to 1, the total discount equals the unit discount.
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    ' Each tax amount is written only when its rate is nonzero. A failure in one
                    ' block clears the input boxes and lets the next block run. With taxable 1000
                    ' and CGST 9, the CGST amount is 90.
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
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
                        ' Rebuilds the total from the taxable value and the four tax amount cells;
                        ' in the running example 1000 + 90 + 90 = 1180.
                        Dim calCulatoin_Total_Amt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, calCulatoin_Total_Amt)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' Commits the edited cells of the focused row before the inputs are cleared.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""

                End If

                ' Runs whether or not the quantity was nonzero, so a zero-quantity row leaves the
                ' grid untouched but still loses the typed inputs.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""

            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Keeps rate = bill amount + discount. The field that is still empty is derived from the other
    ''' two. Text that is not numeric changes nothing.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        If txtBillAmt.Text.ToString.Trim <> "" Then

            ' With a bill amount present, leaving the rate box sets the discount: rate 1000 and
            ' bill 900 give 100.00. A filled bill with an empty rate changes nothing.
            If txtRate.Text.ToString.Trim <> "" Then

                Dim rate_ As Double
                Dim bill_ As Double
                If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtBillAmt.Text, bill_) Then
                    txtDis.Text = (rate_ - bill_).ToString("F")
                End If

            End If


        Else
            ' Without a bill amount, the bill is derived once both discount and rate are present:
            ' rate 1000 minus discount 100 gives 900.00.
            If txtDis.Text.ToString.Trim <> "" Then

                If txtRate.Text.ToString.Trim <> "" Then

                    Dim rate_ As Double
                    Dim dis_ As Double
                    If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                        txtBillAmt.Text = (rate_ - dis_).ToString("F")
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors txtRate_Leave from the discount box. With a bill amount the rate is rebuilt as bill
    ''' plus discount; otherwise the bill is derived as rate minus discount.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        If txtBillAmt.Text.ToString.Trim <> "" Then

            If txtDis.Text.ToString.Trim <> "" Then

                Dim bill_ As Double
                Dim dis_ As Double
                If Double.TryParse(txtBillAmt.Text, bill_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                    ' Bill 900 plus discount 100 gives a rate of 1000.00.
                    txtRate.Text = (bill_ + dis_).ToString("F")
                End If

            End If

        Else
            If txtDis.Text.ToString.Trim <> "" Then

                If txtRate.Text.ToString.Trim <> "" Then

                    Dim rate_ As Double
                    Dim dis_ As Double
                    If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                        ' Rate 1000 minus discount 100 gives a bill of 900.00. If either box does
                        ' not parse, the bill box keeps its text.
                        txtBillAmt.Text = (rate_ - dis_).ToString("F")
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        ' TextEdit13 holds the discount percentage applied to the focused row.
        If TextEdit13.Text.ToString.Trim <> "" Then

            ' The focused column decides which discount figure the percentage feeds. With any
            ' other column focused, no discount changes and only the GST block below runs, on the
            ' existing taxable value.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim unitDiscount As Double = 0
                    ' The percentage is taken of the unit rate. Rate 200, 5% and quantity 4 give a
                    ' unit discount of 10, a taxable value of 760 and a total discount of 40.
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)

                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                    Dim Taxable_Value_ As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * (Convert.ToDouble(GetRowValue(GridView1, col1rate))) - unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                    SetRowValue(GridView1, colTaxableValues, Taxable_Value_)

                    ' Reads the unit discount back from the row, so it must follow the write
                    ' above.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)

                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim Total_Dis As Double = 0
                    ' The percentage is taken of the whole line. Rate 500, 10% and quantity 3
                    ' give a total discount of 150, a taxable value of 1350 and 50 per unit.
                    Total_Dis = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)

                    SetRowValue(GridView1, colTotalDiscount, Total_Dis.ToString)

                    Dim Taxable_Value_ As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - Total_Dis, 2)

                    SetRowValue(GridView1, colTaxableValues, Taxable_Value_)

                    ' Division is reached only when the quantity is nonzero.
                    Dim unitDiscount As Double = Math.Round(Total_Dis / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            '---------- GST ---------------------

            Try
                ' The GST block runs even when the quantity is zero or no discount column has
                ' focus. The IGST rate is compared after rounding to two decimals, so a rate below
                ' 0.005 counts as zero and its amount cell is left as it was.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                ' A failed tax step clears the percentage box and moves on to the next tax.
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' The total is the taxable value plus the four tax amount cells. With taxable 760
                ' and CGST and SGST at 9 each, 760 + 68.4 + 68.4 = 896.8.
                Dim calCulatoin_Total_Amt As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, calCulatoin_Total_Amt)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' Cleared on every path through this branch, so a percentage is applied once per click
            ' and must be typed again.
            TextEdit13.Text = ""


        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
End Class
