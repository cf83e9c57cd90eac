Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works back from a new total amount for the focused line, keeping its quantity and discount.
    ''' It derives the taxable value and the rate, then rebuilds each tax amount and the total.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        ' Any exception not handled by the inner Try blocks lands in the outer Catch, which shows
        ' the message but leaves TextEdit7 filled and the flyout open. One example is non-numeric
        ' text in TextEdit7.
        Try
            If Not TextEdit7.Text.ToString().Trim() = "" Then
                Dim view1 As GridView = DirectCast(GridControl1.FocusedView, GridView)
                Dim row1 As DataRowView = DirectCast(view1.GetRow(view1.FocusedRowHandle), DataRowView)
                ' A zero quantity changes nothing, and the flyout stays open with its text.
                ' Leaving this case out also avoids the division by quantity when the rate is
                ' computed.
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) = 0 Then

                Else


                    Dim IRowIndex As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)

                    Dim taxableValue As Double = 0.0
                    Dim unitRate As Double = 0.0

                    ' The tax is backed out of the gross total as total / (1 + sum of the four
                    ' rates / 100). For example, 1180 with IGST 18 and the other rates 0 gives
                    ' 1180 / 1.18 = 1000. The result is not rounded here.
                    taxableValue = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    ' The typed total is written first and is overwritten by the rebuilt sum at
                    ' the end. So the final total is the sum of the rounded parts and can differ
                    ' slightly from what was typed.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))
                    ' Rate is the per-unit discount plus taxable value per unit. With discount 5,
                    ' quantity 10 and taxable 1000: (50 + 1000) / 10 = 105.
                    unitRate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                    ' The "F" format stores the taxable value as a two-decimal string. The tax
                    ' steps below read this stored value, not taxableValue, so this write
                    ' must come before them.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                    ' The rate is written as the default string form of the rounded Double.
                    SetRowValue(GridView1, col1rate, unitRate.ToString)
                    ' The discount per unit is kept as it is, so the total discount only follows
                    ' the quantity. For example, quantity 10 and discount 5 give 50.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)


                    ' Each tax column has its own Try, so a failure in one still lets the others
                    ' and the total run. A rate that rounds to 0.00 leaves its amount column
                    ' unwritten.
                    Try
                        ' The cell value goes to Math.Round through late binding. A cell that
                        ' cannot become a number throws here, and this step's Catch takes it.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                            ' Each tax amount is the stored taxable value times the rate, divided
                            ' by 100. For example, 1000 × 18 / 100 = 180.
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        ' Clearing the input here does not stop the method. The later steps still
                        ' run, and the input is cleared again at the end.
                        TextEdit7.Text = ""
                    End Try
                    Try
                        ' Same pattern for CGST. A column hidden by the supplier's state is still
                        ' computed whenever its rate is not zero.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    Try
                        ' Same pattern for SGST.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    Try
                        ' Same pattern for CESS.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        ' All four amount columns are added, whichever ones were written above. An
                        ' amount skipped because its rate is zero keeps its earlier value and
                        ' still counts. A null amount cell makes the conversion throw, which
                        ' leaves the typed total from the start in place.
                        Dim TotalAmt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, TotalAmt)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    ' Commits the edited cells to the bound row before the flyout closes.
                    GridView1.UpdateCurrentRow()
                    ' The input is cleared and the flyout closed only on this path. The
                    ' zero-quantity and error paths leave both as they are.
                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
            Else
                ' An empty entry only shows this message. The row is not touched.
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Cells written before the failure keep their new values.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies a new quantity and a new total amount. The discount is derived as the gap between
    ''' the gross value at the existing rate and the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click

        Try
            ' Each field must be non-blank and not exactly "0". Text such as "0.0" still passes
            ' this text check.
            If Not TextEdit8.Text.Trim() = "" And Not TextEdit9.Text.Trim() = "" And Not TextEdit8.Text.Trim() = "0" And Not TextEdit9.Text.Trim() = "0" Then
                ' Gross value before discount, as the new quantity times the current rate.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                ' The value is filled on the next statement.
                Dim taxableValue As Double = 0.0

                ' Unlike the first handler, the taxable value is rounded before the discount is
                ' derived from it.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                ' The new quantity is written before the total discount is read back from the row.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                ' This total is provisional and is replaced by the rebuilt sum further down.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                ' The taxable value is already rounded to two decimals, so the "F" string keeps it
                ' unchanged.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                ' Per-unit discount. With quantity 10, rate 105 and total 1180 at 18%, the taxable
                ' value is 1000, the gross is 1050, and the discount is (1050 - 1000) / 10 = 5.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Reads the row after the writes above. With the numbers above, the total discount
                ' is 10 × 5 = 50.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                ' The total discount here follows both the new quantity and the newly derived
                ' per-unit discount.
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                ' Same per-tax pattern as the first handler. A failure clears both inputs, and the
                ' remaining steps still run.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' CGST amount from the stored taxable value. A rate that rounds to 0.00 skips the
                ' write.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' SGST amount computed the same way.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' CESS amount computed the same way.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' Any amount cell left from before is included in the sum. A null amount cell
                    ' throws and keeps the provisional total written earlier.
                    Dim TotalAmt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, TotalAmt)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' The edited cells are committed to the bound row before the inputs are cleared.
                GridView1.UpdateCurrentRow()

                ' The inputs are cleared only after a normal run. The inner Catch blocks may
                ' already have cleared them.
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                ' The flyout closes on the success path. The outer Catch also closes it.
                FlyoutPanel1.HideBeakForm(True)
            Else
                ' Shown when either field is blank or exactly "0". The row is not touched.
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Unlike the first handler, a failure here clears both inputs and closes the flyout
            ' before the message is shown. Cells written before the failure keep their new values.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
