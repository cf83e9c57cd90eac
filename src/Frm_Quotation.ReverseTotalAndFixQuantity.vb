' Two button handlers on the quotation form recompute the focused line of the grid from a typed
' tax-inclusive total. The first keeps the row's quantity and per-unit discount and derives the
' taxable value and unit rate. The second takes a new quantity and total, keeps the unit rate, and
' derives the per-unit discount. Both then fill in the total discount and the four tax amounts,
' rebuild the total from the stored cells, commit the row and clear their input boxes. Each step
' reads back cells that earlier steps wrote, so the order of the writes matters.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports System.Data.SqlClient
Imports System.Environment
Imports BunifuAnimatorNS

Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Takes the tax-inclusive total typed in TextEdit7. Example: total 1180, CGST 9, SGST 9,
    ''' quantity 4 and 1/Discount 5 give taxable 1180 / 1.18 = 1000, rate (5 × 4 + 1000) / 4 = 255,
    ''' total discount 20, CGST and SGST amounts of 90 each, and a rebuilt total of 1180.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click

        ' Only blank or whitespace text is refused here; non-numeric text fails in the conversion
        ' below and is reported there.
        If TextEdit7.Text.ToString().Trim() <> "" Then
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim focusedRow As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            Dim Quantity1 As Double = (GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))
            Dim Quantity2 As Double = "0"
            ' A zero quantity skips the update with no message, which also keeps the rate from
            ' being divided by zero.
            If Quantity1 <> Quantity2 Then

                Dim newRow = GridView1.GetRowHandle(GridView1.DataRowCount)

                Dim TaxableValues_ As Double = 0
                Dim _1rate As Double = 0

                Try
                    ' The four tax percentages are summed, and the total is divided by one plus
                    ' that sum over 100, which leaves the pre-tax part; it is not rounded until it
                    ' is stored.
                    TaxableValues_ = (Convert.ToDouble(TextEdit7.Text.ToString())) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)

                    ' The per-unit discount times quantity is added back to the taxable value,
                    ' then divided by quantity, giving the unit price before discount, rounded to
                    ' two places.
                    _1rate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + TaxableValues_) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                Catch ex As Exception
                    ' A failure in either calculation clears the box and returns before any cell
                    ' of the row is written.
                    TextEdit7.Text = ""
                    MessageBox.Show(ex.Message)
                    Return
                End Try

                ' The typed total is stored first but is overwritten by the rebuilt sum further
                ' down, which can differ by rounding: 100 at 18 percent gives 84.75 + 7.63 + 7.63
                ' = 100.01.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

                ' Stored as fixed-point text, so later reads of Taxable Values get the rounded
                ' figure.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues_).ToString("F"))
                SetRowValue(GridView1, col1rate, _1rate.ToString())


                ' Neither factor is changed by this handler, so this is simply their product, 4 ×
                ' 5 = 20 in the example above.
                Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                Try
                    ' A tax amount is written only when its rate rounds to nonzero; otherwise the
                    ' cell keeps what it held. It uses the Taxable Values cell stored above, so
                    ' these blocks must follow that write. A failure clears the box, but the
                    ' remaining taxes still run.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""

                End Try

                Try

                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""

                End Try


                Try

                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""

                End Try

                Try

                    ' Amounts of taxes skipped above still count here with their existing cell
                    ' values.
                    Dim TotalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, colTotalAmt_, (TotalAmount))

                Catch ex As Exception
                    TextEdit7.Text = ""

                End Try

                ' Commits the edited cells of the focused row before the box is cleared.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = "" 'reset past value in txtlabel

            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If


    End Sub

    ''' <summary>
    ''' TextEdit8 holds the tax-inclusive total and TextEdit9 the quantity. Example: quantity 4,
    ''' 1/Rate 255 and a total of 1180 at 18 percent give gross 1020, taxable 1000, discount (1020 −
    ''' 1000) / 4 = 5 and total discount 20.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click

        ' Any failure, including text that is not a number, clears both inputs; one caught here also shows its message.
        Try

            ' The quantity is refused when it is zero in any form; the total only as the exact text "0".
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0 Then

                ' Quantity times the existing unit rate gives the value before any discount.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                Dim TaxableValues_ As Double = 0

                ' The tax is backed out as in the first handler, but rounded before it is stored.
                TaxableValues_ = Math.Round((Convert.ToDouble(TextEdit8.Text.ToString())) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)

                ' Quantity is written before the total discount is computed, because that
                ' computation reads it back from the row.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValues_).ToString("F"))

                ' The per-unit discount is whatever separates the gross value from the taxable
                ' value. It comes out negative when the taxable value exceeds quantity times rate.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - TaxableValues_) / (Convert.ToDouble(TextEdit9.Text.ToString())), 2))


                ' Both factors are read back from the cells just written, so this is the typed
                ' quantity times the discount derived above.
                Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)

                SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                Try
                    ' As in the first handler, an amount is written only for a nonzero rate. A
                    ' failure clears both boxes while the other taxes still run.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2)))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2)))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2)))
                    End If

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try

                    ' Overwrites the typed total with the stored taxable value plus all four
                    ' amount cells.
                    Dim TotalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, colTotalAmt_, (TotalAmount))
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' The boxes are cleared after the commit whether or not an inner tax block failed.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = "" 'reset past value in txtlabel
                TextEdit9.Text = "" 'reset past value in txtlabel

            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")

            End If
        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
