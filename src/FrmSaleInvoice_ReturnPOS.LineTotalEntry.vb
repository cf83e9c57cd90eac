' Recomputes the focused line of a sale-return grid from a tax-inclusive line total typed into a
' flyout. It backs the taxable value out of that total, then rebuilds each tax amount and the line
' total. One handler keeps the line's per-unit discount and derives the unit rate. The other takes
' a new quantity, keeps the row's unit rate and derives the per-unit discount. Both write cells
' through SetRowValue, read some of them back from the focused row, commit with UpdateCurrentRow
' and close FlyoutPanel1.
Imports DevExpress.Utils
Imports System.IO

Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Handles a new line total for the row's existing quantity. Blank or non-numeric input stops
    ''' with a message before any cell is touched.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString.Trim = "" Then MessageBox.Show("Please Enter some value.") : Exit Sub
        Dim enteredTotal As Double
        If Not Double.TryParse(TextEdit7.Text.ToString, enteredTotal) Then MessageBox.Show("Please Enter some value.") : Exit Sub
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.FocusedView
        Dim row As DataRowView = view.GetRow(view.FocusedRowHandle)
        ' A zero quantity also exits silently. This keeps the division by Quantity below off zero.
        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) = 0 Then Exit Sub
        Dim rowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
        ' The typed total is stored first, but the end of the handler replaces it with the sum
        ' rebuilt from the stored taxable value and tax amounts, so the two can differ by a cent.
        SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
        Dim taxableValue As Double = 0.0R
        Dim unitRate As Double = 0.0R
        ' The four rate columns are percentages summed into one divisor. For example, 118 with
        ' CGST 9 and SGST 9 gives 118 / 1.18 = 100. With all rates at zero, the taxable value
        ' equals the total.
        taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100.0R)
        ' The unit rate is the per-unit discount added back onto the per-unit taxable value. With
        ' a discount of 5 and a quantity of 2, this gives (5 × 2 + 100) / 2 = 55.
        unitRate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
        ' Stored as a fixed-point string, so the cell holds the value formatted with the culture's
        ' default number of decimals.
        SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
        SetRowValue(GridView1, col1rate, unitRate.ToString)
        ' Total discount is quantity times per-unit discount, 2 × 5 = 10 in the example.
        Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

        ' Each tax amount reads the Taxable Values cell back, so these steps must follow its write
        ' above. A rate of zero leaves that amount cell as it was. A failing step clears the input
        ' and the next tax still runs.
        Try
            If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100.0R, 2))
            End If
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try
            If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100.0R, 2))
            End If
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try
            If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100.0R, 2))
            End If
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try
            If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100.0R, 2))
            End If
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try

        Try
            ' The line total is rebuilt from the stored cells rather than from the typed value:
            ' 100 + 9 + 9 + 0 + 0 = 118 in the example.
            Dim TotalAmt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
            SetRowValue(GridView1, colTotalAmt_, TotalAmt)
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try

        ' Commits the edited cells of the focused row before the input is cleared and the flyout
        ' closes.
        GridView1.UpdateCurrentRow()
        TextEdit7.Text = ""
        FlyoutPanel1.HideBeakForm(True)
    End Sub

    ''' <summary>
    ''' Handles a new total, from TextEdit8, together with a new quantity, from TextEdit9. The row's
    ''' existing unit rate is kept and the per-unit discount is derived from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' A quantity equal to zero is rejected; for the total only an exact "0" is rejected.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0 Then

                ' Gross value is the new quantity at the row's unit rate, for example 2 × 60 =
                ' 120.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                ' Quantity must be written before the total discount below, which reads it back
                ' from the row.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                Dim taxableValue = 0.0R
                ' Here the taxable value is rounded before use, so the discount below works from
                ' the rounded figure. For example, 118 at 18 percent in total tax gives 100.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100.0R), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                ' The per-unit discount is the gap between gross and taxable value, spread over
                ' the quantity: (120 − 100) / 2 = 10. A total whose taxable part exceeds the gross
                ' value gives a negative discount.
                SetRowValue(GridView1, col1discount, Math.Round(((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString)), 2))
                ' Reads Quantity and 1/Discount back from the row, giving 2 × 10 = 20.
                Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                ' Same order as in the other handler: the tax amounts need Taxable Values already
                ' written. A failing step clears both inputs, and the remaining steps still run.
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100.0R, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100.0R, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100.0R, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100.0R, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                Try
                    ' Rebuilds the stored total from the taxable value and the tax amounts,
                    ' replacing the typed total written above.
                    Dim TotalAmt_ As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, TotalAmt_)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                GridView1.UpdateCurrentRow()

                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If

        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            ' Any failure not caught by a step clears both inputs, shows a message and appends to
            ' the log. The flyout stays open.
            MessageBox.Show("Please enter valid numeric values.")
            ' The log entry holds the handler name, the full exception text and the stack trace
            ' from its last "c" onward. It is appended to log.txt in the Setting folder under the
            ' application's start-up path.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SaleInvoice Return  WindowsUIButtonPanel4.Click " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
