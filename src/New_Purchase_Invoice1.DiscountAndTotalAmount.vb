' Two flyout handlers recalculate the focused row of the purchase-invoice grid from a single typed
' figure. RepbtnTotalAmt opens FlyoutPanel1 at the cursor. WindowsUIButtonPanel3 takes TextEdit7
' as a new row total and works backwards to the taxable value. WindowsUIButtonPanel6 takes
' TextEdit14 as a percentage and turns part of the taxable value into a discount, depending on
' which of the two discount columns has focus. Both then recompute each nonzero tax amount and the
' row total from the taxable value, clear their input box, and log any unhandled error to
' Setting\log.txt under the startup folder.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works on the focused row only, and only when the focused column is "1/Discount" or "Total
    ''' Discount". With any other column focused, the discount step is skipped, but the tax amounts
    ''' and total are still recomputed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            ' An empty or blank entry shows a prompt and leaves the flyout open, so the user can
            ' type again.
            If TextEdit14.Text.ToString.Trim <> "" Then

                If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                    ' A zero quantity skips the discount maths, which would otherwise divide by
                    ' it.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        Dim baseValue As Double
                        Dim totalDiscount As Double
                        Dim unitRate As Double

                        baseValue = 0

                        ' Treats the entry as a percentage and divides it out of the taxable
                        ' value. For example, taxable 1100 and entry 10 give round(1100 / 1.1, 2)
                        ' = 1000.
                        baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                        ' The per-unit discount is the removed part divided by quantity, left
                        ' unrounded. With quantity 10 in the example: (1100 − 1000) / 10 = 10.
                        SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                        ' Reads back the per-unit discount just written, so the total is quantity
                        ' times that value, rounded to two places: 10 × 10 = 100.
                        totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                        ' For the example: (1100 − 1000 + 1100) / 10 = 120. The taxable value cell
                        ' itself is not changed by this branch.
                        unitRate = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, unitRate)

                    End If

                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        Dim baseValue As Double
                        Dim totaldis As Double
                        Dim unitRate As Double

                        baseValue = 0
                        ' Same percentage division as in the "1/Discount" branch. Here the total
                        ' discount is taken first and the per-unit value is derived from it.
                        baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                        totaldis = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue)
                        SetRowValue(GridView1, colTotalDiscount, totaldis.ToString)
                        SetRowValue(GridView1, col1discount, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2))
                        ' The rate adds the total discount back onto the taxable value before
                        ' dividing by quantity: (1100 + 100) / 10 = 120.
                        unitRate = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                        SetRowValue(GridView1, col1rate, unitRate)

                    End If
                End If

                ' Each tax block has its own Try. A failure in one clears the input box but still
                ' lets the remaining taxes and the total be computed.
                Try
                    ' A zero rate skips the write, so that tax amount column keeps whatever value
                    ' it already held. That value is still added into the total below.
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
                    ' Unlike the other three rate checks, this one reads the SGST cell by field
                    ' name and rounds the cell object directly.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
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
                    Dim total As Double
                    ' The row total is the taxable value plus the four tax amount columns, rounded
                    ' to two places. If any of the five values cannot be converted, the catch
                    ' leaves the previous total in place.
                    total = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                ' Cleared whether or not the steps above succeeded, so the next opening of the
                ' flyout starts empty.
                TextEdit14.Text = ""

                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception

            ' Common logging pattern: a heading naming the form and handler, then the exception
            ' message and the stack trace from its last "c" onward, appended to the log file.
            Dim MesgLine1 As String = System.Environment.NewLine + "New Purchase Invoice1   WindowsUIButtonPanel6.Click"
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", MesgLine1 + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub RepbtnTotalAmt_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick

        Try
            ' Only shows the flyout. FlyoutPanel1 is hidden again by the WindowsUIButtonPanel3
            ' handler once a total has been applied.
            FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
        Catch ex As Exception
            Dim MesgLine1 As String = System.Environment.NewLine + "New Purchase Invoice1  RepbtnTotalAmt.ButtonClick"
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", MesgLine1 + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Takes TextEdit7 as the desired row total, including tax. It derives the taxable value by
    ''' dividing out the combined tax rate, then rebuilds the rate, total discount, tax amounts and
    ''' total from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Try
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim view As GridView
                Dim row As DataRowView

                view = DirectCast(GridControl1.FocusedView, GridView)
                row = DirectCast(view.GetRow(view.FocusedRowHandle), DataRowView)

                ' As in the discount handler, a zero quantity leaves the row unchanged. The
                ' flyout also stays open.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    Dim newRowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)

                    ' Written first as the rounded entry, then overwritten by the recomputed sum
                    ' further down. The final total can therefore differ from the entry by
                    ' rounding.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                    Dim taxablevalue As Double
                    Dim totalDiscount As Double
                    Dim unitRate As Double

                    taxablevalue = 0
                    unitRate = 0


                    ' Sums the four rate columns and divides them out. For example, entry 1180
                    ' with CGST 9, SGST 9, IGST 0 and CESS 0 gives 1180 / 1.18 = 1000, unrounded
                    ' at this point.
                    taxablevalue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' The unit rate adds the existing per-unit discount back on. With 1/Discount 5
                    ' and quantity 10: round((5 × 10 + 1000) / 10, 2) = 105.
                    unitRate = Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + taxablevalue)) / (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))), 2)

                    ' The taxable value is saved as a fixed-point string. The tax lines below read
                    ' this stored value rather than the unrounded variable.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxablevalue).ToString("F"))
                    SetRowValue(GridView1, col1rate, unitRate.ToString)

                    ' Keeps the existing per-unit discount and only refreshes its total: 10 × 5 =
                    ' 50 in the example.
                    totalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    Try
                        ' Same per-tax pattern as the discount handler: only nonzero rates
                        ' recompute their amount. In the example, CGST and SGST each become 1000 ×
                        ' 9 / 100 = 90.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    Try
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try

                    Try
                        Dim total As Double
                        ' The recomputed total for the example is 1000 + 90 + 90 plus the existing
                        ' IGST and CESS amounts. With those at 0, it returns to the typed 1180.
                        total = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, total)
                    Catch ex As Exception
                        TextEdit7.Text = ""
                    End Try
                    ' Commits the edited cells of the focused row before the input box is cleared
                    ' and the flyout closes.
                    GridView1.UpdateCurrentRow()


                    TextEdit7.Text = ""


                    FlyoutPanel1.HideBeakForm(True)
                End If

            Else
                ' Empty input keeps the flyout open with a prompt, as in the discount handler.
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception

            Dim MesgLine1 As String = System.Environment.NewLine + "New Purchase Invoice1  WindowsUIButtonPanel3.Click"
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", MesgLine1 + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
