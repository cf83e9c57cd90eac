' Recalculates the focused line of a sale-return grid from two flyout inputs: one takes a
' tax-inclusive total, the other a total plus a new quantity. Both remove the combined CESS, IGST,
' SGST and CGST percentage from the total to get a taxable value. They then write that value, each
' tax amount and a rebuilt total into the row through SetRowValue, reading values back from the
' row between steps. The first handler keeps the per-unit discount and derives a unit rate, while
' the second keeps the unit rate and derives a per-unit discount. Each handler ends by committing
' the row, clearing its inputs and hiding the flyout.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports System.Math
Imports System.Data.OleDb
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Recomputes the focused row from a tax-inclusive total typed into TextEdit7, keeping the
    ''' row's quantity and per-unit discount. Text that is blank or fails Double parsing shows a
    ''' message and leaves the row untouched.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Dim enteredTotal As Double
        If TextEdit7.Text.ToString().Trim() <> "" AndAlso Double.TryParse(TextEdit7.Text.ToString(), enteredTotal) Then
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = view.GetRow(view.FocusedRowHandle)
            ' A zero quantity changes nothing, no message shows and the pop-up stays open.
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                Dim rowhandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                ' The typed total is stored first, but the last step replaces it with the sum of
                ' the stored taxable value and tax amounts, which can differ from the input by
                ' rounding.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

                Dim taxableValue As Double = 0
                Dim unitRate As Double = 0
                ' Divides the combined tax percentage out of the typed total: with 1180 typed,
                ' CGST 9, SGST 9, IGST 0 and CESS 0, the divisor is 1.18 and the taxable value is
                ' 1000. The value is not rounded here, only when it is formatted for the row.
                taxableValue = (Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)))

                ' The unit rate is the price before discount: per-unit discount times quantity is
                ' added back to the taxable value and the result is divided by quantity, so
                ' discount 5 and quantity 10 give (50 + 1000) / 10 = 105. The zero-quantity check
                ' above keeps this division away from zero.
                unitRate = Math.Round((Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))), 2)
                ' Stored as text with two decimals; the tax steps below read this column back from
                ' the row instead of using the local variable.
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))

                SetRowValue(GridView1, col1rate, unitRate.ToString())

                ' Line discount is quantity times the per-unit discount, 10 × 5 = 50 in the
                ' example.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Try
                    ' A rate that rounds to zero leaves the amount column with whatever it held
                    ' before. Otherwise the amount is taxable value times rate over 100, for
                    ' example 1000 × 9 / 100 = 90 for CGST. The same rule repeats below for CGST,
                    ' SGST and CESS.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    ' A failure here only clears the input and the method moves on to the next
                    ' tax; TextEdit7 is not read again after the unit rate, so clearing it does
                    ' not change later results.
                    TextEdit7.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    ' Rebuilds the total from the row's stored parts, 1000 + 90 + 90 = 1180 in the
                    ' example, and overwrites the total set from the input.
                    Dim totamts As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, totamts)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                ' Commits the edited cells of the focused row before the input is cleared and the
                ' flyout closes.
                GridView1.UpdateCurrentRow()

                TextEdit7.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the focused row from a new tax-inclusive total in TextEdit8 and a new quantity in
    ''' TextEdit9. The row's unit rate is kept, and a per-unit discount is derived so that rate
    ''' times quantity less the discount equals the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel4.Click

        Try
            ' Blank text, the exact text "0" and a quantity equal to zero are refused here.
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0 Then
                ' Gross value uses the existing unit rate with the new quantity: quantity 10 at
                ' rate 105 gives 1050.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                ' Quantity is written as text before the line discount below reads it back from
                ' the row.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                Dim taxableValue As Double = 0
                ' Unlike the total-only entry, the taxable value is rounded to two decimals here;
                ' 1180 with 18 percent combined tax gives 1000.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)


                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))
                ' Per-unit discount is the gap between gross and taxable value spread over the
                ' quantity: (1050 − 1000) / 10 = 5. A taxable value above gross gives a negative
                ' discount.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / (Convert.ToDouble(TextEdit9.Text.ToString())), 2))


                ' Reads quantity and the new per-unit discount back from the row, giving 10 × 5 =
                ' 50.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Try
                    ' Tax amounts follow the same rule as in the total-only entry: a zero rate is
                    ' skipped, otherwise the amount is taxable value times rate over 100.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    ' An inner failure clears both inputs, but the remaining steps still run and
                    ' the flyout still closes at the end.
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) = 0 Then
                    Else
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' The total is rebuilt from the stored taxable value and tax amounts and
                    ' replaces the typed total.
                    Dim totamts As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, totamts)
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

            ' Any other failure, such as non-numeric text, clears both inputs, shows a message and
            ' leaves the pop-up open. The exception is appended to log.txt in the Setting folder
            ' under the startup path.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show("Please enter valid numeric values.")
            ' Each log entry starts with the form and handler name, followed by the exception text
            ' and the part of the stack trace from its last letter c onward.
            System.IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting" + "\\" + "log.txt", Environment.NewLine + "SaleInvoice Return  WindowsUIButtonPanel4.Click " + Environment.NewLine + ex.ToString() + (ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try

    End Sub
End Class
