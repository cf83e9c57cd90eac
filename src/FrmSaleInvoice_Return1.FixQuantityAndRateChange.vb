' Recomputes the focused invoice-return row in GridView1 from values typed into a flyout panel, in
' two modes: a total amount with a quantity, or a bill amount with a rate at a quantity of one.
' Both click handlers run the same sequence: write the entered total, back out the taxable value
' from the summed tax percentages, derive the discount against the row's rate, compute each
' nonzero tax amount, then overwrite the total with taxable value plus tax amounts, commit the row
' and close the flyout. Later steps read back cells written by earlier ones, so the order matters.
' The two Leave handlers keep the rate, bill amount and discount boxes consistent as rate = bill
' amount + discount.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' Both the total amount (TextEdit8) and the quantity (TextEdit9) must be non-blank and
            ' not the literal "0", and the quantity must not be zero. Otherwise nothing in the row
            ' changes and only a message is shown.
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0 Then

                ' The gross value is quantity times the row's existing unit rate, taken before any
                ' cell is changed.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())

                Dim taxableValue As Double = 0.0
                ' Backs the taxable value out of a tax-inclusive total by dividing by dratenex the
                ' summed rates. For example, 1180 with CGST 9 and SGST 9 gives 1180 / 1.18 = 1000.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)

                ' The taxable value is stored as a fixed-point string, and later steps read it
                ' back from the "Taxable Values" cell.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                ' The unit discount is the gap between gross and taxable value, spread over the
                ' quantity. Example: total 1180, quantity 2, rate 600, CGST 9, SGST 9 gives gross
                ' 1200, taxable 1000 and unit discount (1200 - 1000) / 2 = 100.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))

                ' Quantity and unit discount are read back from the row cells just written, not
                ' from the local values. In the example this gives 2 * 100 = 200.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                ' Each tax amount is taxable value times its percentage and is written only when
                ' that percentage is nonzero, so a zero-rate amount cell keeps whatever it held.
                ' Each block has its own Try, so a failure clears the inputs but the remaining
                ' taxes are still computed.
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' The entered total is replaced by the sum of taxable value and all four
                    ' amount cells as they stand. In the example, 1000 + 90 + 90 gives 1180 again,
                    ' but rounding of the taxable value can make it differ by a few paise.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try


                ' Commits the edited cells of the focused row before the inputs are cleared and
                ' the flyout closes.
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
            MessageBox.Show("Please enter valid numeric values.")
            ' The logged text is the full exception plus the stack trace from its last "c"
            ' character onward.
            File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", Environment.NewLine + "SaleInvoice Return1 WindowsUIButtonPanel4.Click " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub



    ''' <summary>
    ''' Bill-amount-and-rate mode: txtBillAmt is the tax-inclusive amount and txtRate the unit rate.
    ''' The quantity is forced to 1, so unit and total discount are equal.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try

            If txtBillAmt.Text.ToString().Trim() <> "" And txtRate.Text.ToString().Trim() <> "" Then

                ' The guard checks the row's quantity before it is overwritten with 1. When that
                ' quantity is zero nothing is recalculated, yet the inputs are still cleared and
                ' the flyout closes, with no message.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    Dim enteredRate As Double = Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2)
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))
                    SetRowValue(GridView1, colQuantity, "1")

                    Dim taxableValue As Double = 0.0

                    ' Same back-calculation as in the total-and-quantity mode, but the result is
                    ' not rounded before being formatted as a fixed-point string.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                    SetRowValue(GridView1, col1rate, enteredRate)
                    ' The entered rate is read back from "1/Rate" and the stored taxable value is
                    ' subtracted from it. Example: bill 1180, rate 1300, CGST 9, SGST 9 gives
                    ' taxable 1000.00 and discount 1300 - 1000 = 300.
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    Try
                        ' Tax amounts follow the same per-rate rule as the total-and-quantity
                        ' mode. In the example CGST and SGST are each 1000 * 9 / 100 = 90, and
                        ' IGST and CESS are skipped.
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
                        ' The total becomes taxable value plus the four amount cells, which is
                        ' 1180 in the example.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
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
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' Runs on both paths of the quantity check, so the form is reset even when the row
                ' was left unchanged.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show("Please enter valid numeric values.")
            ' Unlike the total-and-quantity mode, this handler does not clear the inputs on
            ' failure, so the user can correct them.
            File.AppendAllText(Application.StartupPath() + "\\Setting\\log.txt", Environment.NewLine + "SaleInvoice Return1 WindowsUIButtonPanel2.Click " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' With a bill amount present, the discount is derived as rate minus bill amount, for example
    ''' 1300 - 1180 = 120.00. Without one, the bill amount is filled from rate and discount.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim() <> "" Then
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If
            ElseIf (txtDis.Text.ToString().Trim <> "" AndAlso txtRate.Text.ToString().Trim <> "") Then
                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        Catch ex As FormatException
            ' Only FormatException is handled here, so other exceptions from the conversions are
            ' not caught by this handler.
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub
    ''' <summary>
    ''' With a bill amount present, the rate is filled as bill amount plus discount. Without one,
    ''' the bill amount is filled as rate minus discount, when both are present.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtDis.Text.ToString().Trim() <> "" Then
                    ' Example: bill amount 1180 and discount 120 give a rate of 1300.00, the
                    ' inverse of the calculation done when the rate box loses focus.
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            ElseIf (txtDis.Text.ToString().Trim <> "" AndAlso txtRate.Text.ToString().Trim <> "") Then
                ' This branch is identical to the one in txtRate_Leave, so leaving either box
                ' fills a missing bill amount in the same way.
                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

End Class
