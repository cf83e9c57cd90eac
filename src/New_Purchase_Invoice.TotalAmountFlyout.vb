' Restates the focused purchase-invoice grid row from a tax-inclusive total entered in a
' beak-style flyout. A grid button opens FlyoutPanel1 at the cursor. One confirm button takes only
' a total and derives the per-unit rate from the row's existing quantity and per-unit discount.
' The other takes a total and a quantity and derives the per-unit discount from the row's 1/Rate.
' Both then back the taxable value out of the summed CESS, IGST, SGST and CGST percentages,
' recompute each nonzero tax amount, replace the total with the rounded sum, commit the row and
' close the flyout. All cell writes go through SetRowValue, and every cell read comes from
' GridView1's focused row.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Text
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Imports RestSharp

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Event END "
    ''' <summary>
    ''' Opens FlyoutPanel1 as a beak form pointing at the current mouse position; the confirm
    ''' handlers below close it with HideBeakForm once they finish.
    ''' </summary>
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try

            FlyoutPanel1.ShowBeakForm(Cursor.Position)

        Catch ex As Exception
            ' Failures are appended to log.txt in the Setting folder under the startup path,
            ' tagged with the form and handler name, followed by the message and the stack trace
            ' from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "New Purchase Invoice  RepbtnTotalAmt.ButtonClick" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Total-only path: takes the tax-inclusive total typed in TextEdit7, keeps the row's Quantity
    ''' and 1/Discount, and derives the taxable value and the per-unit rate (1/rate) from them.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Try
            ' Blank input shows a message and leaves the flyout open; non-numeric text throws in
            ' the conversions below and is only logged by the outer handler.
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim view As GridView = GridControl1.FocusedView, dataRow As DataRowView = view.GetRow(view.FocusedRowHandle)

                ' A zero quantity would divide by zero in the rate, so the whole update is
                ' skipped; the flyout stays open and TextEdit7 keeps its text, with no message
                ' shown.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    Dim rowhandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)

                    ' Writes the typed total first; it is replaced at the end by the recomputed
                    ' sum of taxable value and tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                    Dim _Taxable_Values As Double = 0
                    Dim _rate As Double = 0
                    ' Backs the tax out of the inclusive total using the sum of all four
                    ' percentages. Example: total 118 with CGST 9 and SGST 9 gives 118 / 1.18 =
                    ' 100.
                    _Taxable_Values = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' Per-unit rate is the per-unit discount plus the taxable value spread over
                    ' the quantity. Example: quantity 4, 1/Discount 2.5 and taxable 100 give (10 +
                    ' 100) / 4 = 27.5.
                    _rate = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + ((_Taxable_Values)))) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                    ' Stored as a two-decimal string; the tax and total steps below read this cell
                    ' back rather than using the unrounded local.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(_Taxable_Values).ToString("F"))
                    SetRowValue(GridView1, col1rate, _rate.ToString)

                    ' Total discount is quantity times per-unit discount, here 4 × 2.5 = 10.
                    Dim _TotalDisc As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, colTotalDiscount, _TotalDisc)

                    Try
                        ' Each tax amount is rewritten only when its percentage is nonzero, so a
                        ' zero-rate tax keeps whatever amount the cell already held, and that
                        ' value still enters the total below. Example: 9% of 100 is 9.00.
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        ' A failure in one tax step clears the input and moves on to the next step
                        ' instead of aborting.
                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""

                    End Try
                    Try
                        ' The final total is the rounded sum of taxable value and all four tax
                        ' amounts, 100 + 9 + 9 = 118 in the example, so it can differ from the
                        ' typed figure by rounding.
                        Dim mtotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, mtotal)
                    Catch ex As Exception
                        TextEdit7.Text = ""

                    End Try
                    ' Commits the edited row to its data source before the input is cleared and
                    ' the flyout closed.
                    GridView1.UpdateCurrentRow()
                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)

                End If

            Else

                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "New Purchase Invoice  WindowsUIButtonPanel3.Click" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Total-and-quantity path: takes the inclusive total from TextEdit8 and a new quantity from
    ''' TextEdit9, and derives the per-unit discount from the row's 1/Rate instead of deriving the
    ''' rate.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            ' Blank or a literal "0" in either field, or a quantity of zero in any form, is
            ' rejected. Non-numeric text fails conversion and goes to the outer handler, which
            ' clears, closes and shows a message.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim()) <> 0 Then

                ' Gross value uses the typed quantity and the existing per-unit rate, e.g. 4 × 30
                ' = 120.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim _Taxable_Values As Double = 0
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                ' Quantity is written as the raw text; the total-discount step below reads it back
                ' from the cell.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString)
                ' Unlike the total-only path, the taxable value is rounded to two places before
                ' use, e.g. 118 / 1.18 = 100.00.
                _Taxable_Values = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(_Taxable_Values).ToString("F"))
                ' Per-unit discount is the amount by which gross exceeds the taxable value,
                ' divided by the quantity: (120 − 100) / 4 = 5.00. If the taxable value is above
                ' gross, the result is negative.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - _Taxable_Values) / Convert.ToDouble(TextEdit9.Text.ToString), 2))
                ' Reads Quantity and 1/Discount back from the row, giving 4 × 5 = 20 in the
                ' example.
                Dim _TotalDisc As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, _TotalDisc)

                ' Tax amounts and the final total follow the same rules as in the total-only path;
                ' a failing step clears both inputs and continues.
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    Dim mtotal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, mtotal)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                ' Commits the row, clears both inputs and closes the flyout.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                ' Reached for blank input or a zero value; the flyout stays open.
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Clears both inputs, closes the flyout and tells the user. Nothing is logged here.
            MessageBox.Show("Please Enter valid values.")
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
        End Try
    End Sub
#End Region

End Class
