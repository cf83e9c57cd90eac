' Edits the focused line of a sales-return grid from two flyout panels. The first panel takes a
' tax-inclusive bill amount and a rate, forces quantity to 1, backs the taxable value out of the
' row's tax percentages, records the gap from the rate as discount, then recomputes each tax
' amount and the line total. Leave handlers on the rate and discount boxes keep rate = bill amount
' + discount in step before that button is pressed. The second panel applies a percentage discount
' to either the per-unit or the total discount, depending on which grid column has focus, then
' runs the same tax and total recalculation. Each later step reads cells of the focused row that
' an earlier step wrote, so the order of the steps matters.
Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the bill-amount panel. Both the bill amount and the rate must be filled. A focused
    ''' row with zero quantity is left unchanged, but the boxes are still cleared and the flyout
    ''' hidden. Parse errors before the tax steps fall to the outer handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" And txtRate.Text.ToString().Trim() <> "" Then

                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    Dim enteredRate As Double = Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2)

                    ' Total Amt_ gets the bill amount here, but the sum of the taxable value and
                    ' the tax amounts overwrites it below, and that sum can differ from the
                    ' entered figure by rounding.
                    Call SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))
                    ' Quantity is forced to 1, which is why the unit discount is also written as
                    ' the total discount further down.
                    Call SetRowValue(GridView1, colQuantity, "1")
                    Dim taxableValue As Double = 0
                    ' Backs the pre-tax value out of the tax-inclusive bill amount by dividing by
                    ' one plus the summed tax percentages. Bill 118 with CGST 9 and SGST 9 (IGST
                    ' and CESS 0) gives 118 / 1.18 = 100. A non-numeric tax cell throws here and
                    ' reaches the outer catch.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    ' Stored as a fixed-point string. The steps below read this cell back and
                    ' convert it, so they use the formatted value rather than the unrounded
                    ' double.
                    Call SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                    Call SetRowValue(GridView1, col1rate, enteredRate)
                    ' The discount per unit is the entered rate minus the taxable value just
                    ' stored: rate 120 and taxable 100 give 20.00. A bill amount above the rate
                    ' yields a negative discount.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    Call SetRowValue(GridView1, col1discount, unitDiscount)

                    Call SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    Try
                        ' Each tax block follows one pattern. A zero percentage skips the write
                        ' and leaves whatever the amount cell already held, and that value still
                        ' counts in the total below. A failure clears the input boxes but does not
                        ' stop the remaining steps.
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) = 0D Then

                        Else
                            Call SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))

                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) = 0D Then

                        Else
                            Call SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))

                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) = 0D Then

                        Else
                            Call SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))

                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) = 0D Then

                        Else
                            Call SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))

                        End If

                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' The line total is rebuilt from the taxable value plus all four tax
                        ' amounts. Continuing the example, 100 + 9 + 9 gives 118.00.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        Call SetRowValue(GridView1, colTotalAmt_, totalAmount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the pending cell edits of the focused row.
                    Me.GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)

                End If
                ' These lines run whether or not the quantity check passed, so the boxes are
                ' cleared and the flyout closed whenever both inputs were present.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            ' Errors are shown to the user and appended to log.txt under the Setting folder.
            MessageBox.Show("Please enter valid numeric values.")
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "SaleInvoice Return  WindowsUIButtonPanel2.Click " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the three boxes consistent under rate = bill amount + discount. When a bill amount
    ''' exists, leaving the rate recalculates the discount (rate 120 and bill 100 give 20.00).
    ''' Otherwise, with a discount and a rate present, the bill amount is filled as rate minus
    ''' discount. Only format errors are caught.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim() <> "" Then
                    txtDis.Text = ((Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text))).ToString("F")
                End If
            Else
                If txtDis.Text.ToString().Trim() <> "" Then
                    If txtRate.Text.ToString().Trim() <> "" Then
                        txtBillAmt.Text = ((Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text))).ToString("F")
                    End If

                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart for the discount box. With a bill amount present, the rate becomes bill amount
    ''' plus discount (100 + 20 gives 120.00), so the bill amount stays fixed and the rate moves.
    ''' With no bill amount, the bill amount is derived from rate minus discount, as in the rate
    ''' handler.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtDis.Text.ToString().Trim() <> "" Then
                    txtRate.Text = ((Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text))).ToString("F")
                End If
            Else
                If txtDis.Text.ToString().Trim() <> "" Then
                    If txtRate.Text.ToString().Trim() <> "" Then
                        txtBillAmt.Text = ((Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text))).ToString("F")
                    End If

                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the percentage in TextEdit13 as a discount on the focused row, choosing which
    ''' discount to set from the focused grid column. If any other column has focus, or the quantity
    ''' is zero, no discount changes, but the taxes and total below are still recomputed from the
    ''' current taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString().Trim() <> "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim dis As Double = 0
                    ' The percentage is taken of the unit rate. Rate 150 at 5% with quantity 4
                    ' gives a unit discount of 7.50, taxable 570.00 and a total discount of 30.00.
                    dis = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    Call SetRowValue(GridView1, col1discount, dis.ToString())
                    Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - (dis * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    Call SetRowValue(GridView1, colTaxableValues, taxableValue)
                    ' The total discount is computed from the 1/Discount cell read back, so it
                    ' uses the value just written as a string.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    Call SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim dis As Double = 0

                    ' Here the percentage of the line value (rate × quantity) becomes the total
                    ' discount. Rate 200 at 10% with quantity 3 gives a total of 60, taxable
                    ' 540.00 and a per-unit discount of 20.00.
                    dis = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    Call SetRowValue(GridView1, colTotalDiscount, dis.ToString())

                    Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * (Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - dis, 2)
                    Call SetRowValue(GridView1, colTaxableValues, taxableValue)

                    ' The unit discount is derived by division, so it may not multiply back
                    ' exactly: a total of 10 over quantity 3 gives 3.33.
                    Dim unitDiscount As Double = Math.Round(dis / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    Call SetRowValue(GridView1, col1discount, unitDiscount)

                End If

            End If


            Try
                ' Same pattern as the bill-amount handler. A zero rate leaves the amount cell
                ' untouched, and a failing step clears the percentage box without stopping the
                ' others.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) = 0D Then

                Else
                    Call SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))


                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) = 0D Then

                Else
                    Call SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))


                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) = 0D Then

                Else
                    Call SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))


                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) = 0D Then

                Else
                    Call SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))


                End If

            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' The line total is the taxable value plus the four tax amounts. Taxable 570 with
                ' CGST and SGST at 6% each gives 570 + 34.20 + 34.20 = 638.40.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                Call SetRowValue(GridView1, colTotalAmt_, totalAmount)


            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The box is cleared and the flyout hidden on every path where a percentage was
            ' entered.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub
End Class
