' Handles the three apply buttons of a discount pop-up over the purchase order grid. Each one
' turns a single typed value into discount figures for the grid's current row. The column in focus
' picks the mode: "1/Discount" works per unit, "Total Discount" works on the whole line, and any
' other column changes no discount figure. One handler takes a plain amount, one takes a
' percentage of the unit rate that lowers the taxable value, and one takes a percentage backed out
' of the taxable value that raises the rate. Each then recomputes the IGST, CGST, SGST and CESS
' amounts from the taxable value and sums them into the total amount, in that order, before
' clearing its input and closing the pop-up.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies TextEdit15 as a plain amount. The taxable value is kept as it is and the unit rate
    ''' is raised to carry the discount, so the tax amounts below are recomputed on an unchanged
    ''' base.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
            If TextEdit15.Text.ToString.Trim <> "" Then
                ' Per-unit mode. Example: taxable 900, quantity 10 and entry 10 give unit discount
                ' 10, rate 900 / 10 + 10 = 100 and total discount 100. Unlike the total mode, this
                ' branch does no rounding.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' Skips a zero quantity, since both branches divide by quantity.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        ' The unit discount is written first because the total discount below
                        ' reads it back from the row.
                        SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString)
                        Dim unitRate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                        SetRowValue(GridView1, col1rate, unitRate)

                        Dim totalDiscount As Double = (Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)))
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    ' In total mode the entry is rounded to two places and stored, and the rate
                    ' and unit discount are both derived from that stored value. Example: entry
                    ' 100, taxable 900 and quantity 10 give rate (900 + 100) / 10 = 100 and unit
                    ' discount 10.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)


                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                        SetRowValue(GridView1, col1rate, unitRate)

                        Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, unitDiscount)
                    End If
                End If

                Try
                    ' Each tax amount is the taxable value times its percentage over 100, rounded
                    ' to two places, and is written only when the percentage is non-zero. Example:
                    ' taxable 900 at CGST 9 gives 81. Each tax sits in its own Try, so a bad
                    ' percentage only clears the input while the other taxes and the total still
                    ' run.
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    ' SGST is read by its field name from the focused row handle rather than
                    ' through GetRowValue with a column.
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    ' The total runs last so that it sums the tax amounts just written. Example:
                    ' taxable 900 with CGST 81 and SGST 81 gives 1062. A tax amount skipped above
                    ' because its rate is zero enters this sum as it already stands in the row.
                    Dim totalAmount As Double = (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2))
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                ' The input is cleared and the pop-up closed only after a full pass. An exception
                ' outside the inner Try blocks is logged and shown, and leaves the panel open.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else

                ' A blank entry leaves the row untouched and the pop-up open.
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Appends to log.txt in the Setting folder beside the executable, then shows the error
            ' to the user.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "NewPurchase_Order1  WindowsUIButtonPanel7.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies TextEdit13 as a percentage of the current unit rate. Here the rate stays fixed and
    ''' the taxable value falls by the discount, so unlike the amount handler the tax base itself
    ''' shrinks.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If TextEdit13.Text.ToString.Trim <> "" Then
                ' Example: rate 100, quantity 10 and 10% give unit discount 10, taxable 10 × 100 −
                ' 10 × 10 = 900 and total discount 100. No range check is made, so at 100% the
                ' taxable value becomes zero and above 100% it turns negative.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim unitDiscount As Double = 0
                        unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                        SetRowValue(GridView1, col1discount, unitDiscount.ToString)

                        ' The taxable value is rebuilt from quantity and rate rather than reduced
                        ' from its stored value. Pressing again with the same percentage therefore
                        ' gives the same result instead of stacking discounts.
                        Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)

                        ' The unit discount is read back as stored, so the total is quantity times
                        ' that rounded figure.
                        Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim totalDiscount As Double = 0
                        ' Total mode takes the percentage of the line's gross value, rate times
                        ' quantity. With the same example it gives 100, taxable 900 and unit
                        ' discount 10.
                        totalDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)

                        Dim taxableValue As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - totalDiscount, 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)
                        ' The unit discount is a rounded quotient, so quantity times it can differ
                        ' from the stored total. For instance, a total of 100 over quantity 3
                        ' gives 33.33, and 3 × 33.33 = 99.99.
                        Dim unitDiscount As Double = Math.Round(totalDiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, unitDiscount)
                    End If
                End If
                Try

                    ' These tax steps read the taxable value this handler has just lowered, so
                    ' each tax amount drops with the discount.
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                    End If
                Catch ex As Exception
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
                    ' The total is summed only after the four tax steps, over the taxable value
                    ' and whatever tax amounts are now in the row.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else

                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "NewPurchase_Order1  WindowsUIButtonPanel5.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies TextEdit14 as a percentage taken out of the current taxable value, as if that value
    ''' already included it. The taxable value stays fixed; the discount is the part above the base,
    ''' and it is added back into the rate.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString.Trim <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim baseValue As Double = 0
                        ' baseValue is the value net of the percentage. Example: taxable 1180 at 18%
                        ' gives baseValue 1000, a discount of 180. Over quantity 10 that is 18 per unit
                        ' and a rate of (180 + 1180) / 10 = 136.
                        baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                        ' The unit discount is stored unrounded here. For instance, 180 over
                        ' quantity 7 stores 25.714…, and the total discount below rounds quantity
                        ' times that back to 180.
                        SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                        Dim totalDiscount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                        ' The rate works out to (taxable + discount) / quantity, with the discount
                        ' expressed as taxable − baseValue.
                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim baseValue As Double = 0
                        ' Total mode computes the same base as the per-unit branch but rounds the
                        ' unit discount to two places. For instance, 180 over quantity 7 stores
                        ' 25.71 here.
                        baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)
                        Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, unitDiscount)

                        ' The rate reads the total discount back from the row, so it uses the
                        ' stored figure rather than a fresh subtraction.
                        Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                    End If
                End If
                Try

                    ' In this handler every percentage test rounds to two places first, so a rate
                    ' below 0.005 counts as zero and its amount is not written.
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try

                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then

                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try

                    If CDbl(Math.Round((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")), 2)) <> 0 Then

                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try

                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then

                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    ' Summed after all four taxes, so the total reflects the unchanged taxable
                    ' value plus each tax whose rate is non-zero.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                ' Clearing the input before closing means the pop-up shows a blank field the next
                ' time it opens.
                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else

                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Logged under this handler's own name, so entries from the three buttons can be told
            ' apart in the shared log file.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "NewPurchase_Order1  WindowsUIButtonPanel6.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
