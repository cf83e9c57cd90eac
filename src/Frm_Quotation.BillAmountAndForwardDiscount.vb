' Handles back-calculation from a bill amount and percentage discounts for the focused row of the
' quotation grid. Three text boxes for bill amount, rate and discount are kept consistent by their
' Leave handlers, so that rate minus bill amount equals the discount. One button takes a
' tax-inclusive bill amount and rate and fits the row to them. The other applies the percentage in
' TextEdit13 to either the per-unit or the total discount. Both then rebuild each non-zero tax
' amount from the taxable value, so later steps depend on cells written earlier in the same
' handler.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports DevExpress.LookAndFeel


Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Imports System

Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository

Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works back from a tax-inclusive bill amount for the focused row. The row becomes one unit at
    ''' the entered rate, and the discount is the gap between that rate and the taxable value. A bill
    ''' amount or rate that is not a number is turned away with a message before the row is touched;
    ''' any other failure is swallowed by the outer Catch with no message.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            ' Both the bill amount and the rate must be non-blank, otherwise the Else branch below
            ' asks for a value and nothing is changed.
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                Dim d_Bill As Double = 0
                Dim d_Rate As Double = 0
                If Not Double.TryParse(txtBillAmt.Text.ToString.Trim, d_Bill) OrElse Not Double.TryParse(txtRate.Text.ToString.Trim, d_Rate) Then
                    MessageBox.Show("Please Enter valid numeric values.")
                    Exit Sub
                End If
                ' Rows with zero quantity are left untouched.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    ' Forcing quantity to 1 makes per-unit and total figures the same, which is
                    ' why the same discount is written to both discount cells below.
                    SetRowValue(GridView1, colQuantity, "1")
                    ' This total is only provisional: the Try block near the end overwrites it
                    ' with taxable value plus tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    Dim taxableValue As Double = 0
                    ' Removes the combined tax percentage from the inclusive amount; for example,
                    ' a bill of 118 with CGST 9, SGST 9, IGST 0 and CESS 0 gives 118 / 1.18 = 100.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    ' The taxable value is stored as two-decimal text from ToString("F") rather
                    ' than as a number.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))
                    ' Rate and taxable value are read back from the row cells just written; for
                    ' example, rate 120 against taxable 100 gives a discount of 20.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)
                    ' Each tax amount is set only when its rate is non-zero, so a zero-rate tax
                    ' keeps whatever amount the cell already held. A failure in one block clears
                    ' the three input boxes but still lets the remaining taxes run.
                    Try
                        ' Only IGST is rounded before the zero test, so a rate such as 0.004 is
                        ' treated as zero here.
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
                        ' With taxable 100, CGST 9 and SGST 9 the total becomes 118. Because of
                        ' rounding, the result can differ by a few paise from the entered bill
                        ' amount.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, totalAmount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the focused row's edits to the grid's data source before the inputs
                    ' are cleared.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                ' The inputs are cleared whether or not the quantity allowed the row to be
                ' changed.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' On leaving the rate box, fills in whichever of discount or bill amount is derivable, keeping
    ''' rate minus bill equal to discount; for example, rate 120 and bill 100 give discount 20.00.
    ''' An existing bill amount takes priority, so the discount is then overwritten. Only
    ''' FormatException is caught; other conversion errors leave the handler.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If
            ElseIf txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' On leaving the discount box, rebuilds the rate as bill plus discount when a bill amount
    ''' exists. Otherwise, it rebuilds the bill as rate minus discount; for example, bill 100 and
    ''' discount 20 give rate 120.00.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString.Trim <> "" Then
                If txtDis.Text.ToString.Trim <> "" Then
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            ElseIf txtDis.Text.ToString.Trim <> "" Then
                If txtRate.Text.ToString.Trim <> "" Then
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the percentage in TextEdit13 to the focused row and then recomputes its taxes and
    ''' total. Any unexpected failure is appended to a log file under the application's Setting
    ''' folder instead of being shown.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
        If TextEdit13.Text.ToString.Trim <> "" Then
            ' The focused column decides whether the percentage sets the per-unit or the total
            ' discount. With any other column focused, neither discount changes, but the taxes and
            ' total are still recomputed.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips the discount.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim disamt_ As Double = 0
                    ' The percentage is taken of the unit rate; for example, rate 150 at 5 percent
                    ' gives 7.5 per unit, and quantity 4 then gives taxable 600 - 30 = 570 and a
                    ' total discount of 30.
                    disamt_ = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, col1discount, disamt_.ToString)

                    Dim taxableValue As Double = 0
                    taxableValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - disamt_ * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    Dim totdisamt_ As Double = 0
                    ' Uses the per-unit discount as read back from the row, not the local disamt_,
                    ' so it reflects what the cell actually holds.
                    totdisamt_ = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totdisamt_)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim totdisamt_ As Double = 0
                    ' Here the percentage is taken of rate times quantity, as in the per-unit branch.
                    ' Example: rate 200, 10 percent and quantity 3 give a total discount of 60,
                    ' taxable 540 and 20 per unit.
                    totdisamt_ = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, totdisamt_.ToString)

                    Dim taxableValue As Double = 0
                    taxableValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - totdisamt_, 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)

                    Dim disamt_ As Double = 0
                    ' The per-unit value is rounded after dividing, so it may not multiply back
                    ' exactly; for example, a total of 10 over quantity 3 stores 3.33.
                    disamt_ = Math.Round(totdisamt_ / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, disamt_)
                End If
            End If
            ' As in the bill-amount handler, a zero rate leaves its amount cell unchanged. A
            ' failure in one tax clears TextEdit13 but does not stop the later taxes or the total.
            Try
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
                ' The total is the taxable value plus all four tax amounts, including any amounts
                ' left from earlier calculations for zero-rate taxes.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' Cleared after every run with a non-blank percentage, including when the focused
            ' column matched neither discount field.
            TextEdit13.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
        End If
        Catch ex As Exception
            ' The log entry holds the handler name, the exception text, and part of the stack
            ' trace starting at its last lowercase "c".
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation WindowsUIButtonPanel5.Click" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
