' Applies a discount entered in a flyout to an invoice grid row, then recomputes that row's taxes
' and total. Three buttons read the entry in different ways: as a percentage of the rate, as a
' percentage added on top of the current taxable value, or as a fixed amount. The focused grid
' column, "1/Discount" or "Total Discount", decides whether the entry applies per unit or to the
' whole quantity. Every handler then recomputes the IGST, CGST, SGST and CESS amounts from the
' taxable value and adds them into the total, so the discount step must come first.
' Double-clicking the discount control opens the flyout at the pointer.
Imports System
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''---------------------Discount Start--------------------
    ''for % 
    Private Sub WindowsUIButtonPanel5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel5.Click

        If TextEdit13.Text.ToString.Trim <> "" Then


            ' The focused column sets what the entry means. In "1/Discount" it is a percentage of
            ' the unit rate, and in "Total Discount" a percentage of rate times quantity. With any
            ' other column focused, no discount is written, but the taxes and total below are
            ' still recomputed.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                ' A zero quantity skips the discount.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim calculateDiscount As Double = 0

                    ' The per-unit discount is rate times percentage over 100, rounded to cents;
                    ' for example, rate 150 at 5% gives 7.50.
                    calculateDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                   

                    SetRowValue(GridView1, col1discount, calculateDiscount.ToString())

                    ' The taxable value is quantity times rate, less quantity times the per-unit
                    ' discount; with quantity 4 in the example, 600 - 30 gives 570.00.
                    Dim calculateTaxableValue As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (calculateDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)

                    SetRowValue(GridView1, colTaxableValues, calculateTaxableValue)


                    ' The total discount is recomputed from the stored per-unit value (4 × 7.50 =
                    ' 30.00), so it reads back what was just written instead of reusing
                    ' calculateDiscount.
                    Dim calculateTotalDiscount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)

                    SetRowValue(GridView1, colTotalDiscount, calculateTotalDiscount)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                ' The quantity check keeps the per-unit division further down from dividing by
                ' zero.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim calculateTotalDiscount As Double = 0

                    ' Example: rate 200, quantity 3 at 10% gives a total of 60.00, taxable 540.00
                    ' and a per-unit discount of 20.00.
                    calculateTotalDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100), 2)

                    SetRowValue(GridView1, colTotalDiscount, calculateTotalDiscount.ToString())

                    ' The taxable value subtracts the already rounded total, so the rounded total,
                    ' not the raw percentage, is what reduces the value.
                    Dim TaxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - calculateTotalDiscount, 2)

                    SetRowValue(GridView1, colTaxableValues, TaxableValue)

                    ' The per-unit discount is derived from the total and rounded again, so
                    ' quantity times it can differ from the total by a cent; a total of 10.00 over
                    ' quantity 3 stores 3.33.
                    Dim calculatediscount As Double = Math.Round(calculateTotalDiscount / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)

                    SetRowValue(GridView1, col1discount, calculatediscount)

                End If

            End If

            ' Each tax is recomputed in its own Try. A failed conversion clears the entry box and
            ' still lets the later taxes and the total run. A tax whose rate is zero keeps
            ' whatever amount the row already holds.
            Try
                ' The IGST amount is taxable value × rate / 100; for example, 570.00 at 18% gives
                ' 102.60.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                    Dim IGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)

                    SetRowValue(GridView1, colIGSTAmt_, IGSt)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then

                    Dim CGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)

                    SetRowValue(GridView1, colCGSTAmt_, CGSt)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' The SGST rate is read from the grid by the field name "SGST", while the amount
                ' below uses colSGST.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then

                    Dim sgst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)

                    SetRowValue(GridView1, colSGSTAmt_, sgst)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then

                    Dim Cess As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)

                    SetRowValue(GridView1, colCESSAmt_, Cess)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            Try
                ' The row total adds the taxable value and all four stored tax amounts, including
                ' any amounts that a zero rate left unchanged; with 570.00, CGST 51.30 and SGST
                ' 51.30 it comes to 672.60.
                Dim totalamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalamount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try

            ' The entry is cleared and the flyout closed even when a step above failed, so the
            ' next use starts from an empty box.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)


        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub

    ''' <summary>
    ''' Treats the entry as a percentage added on top of the current taxable value. The taxable
    ''' value stays fixed, while the rate and discount are raised so that rate × quantity minus the
    ''' total discount still equals it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel6.Click

        If TextEdit14.Text.ToString.Trim <> "" Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim baseValue As Double = 0

                    ' baseValue is the taxable value with the percentage backed out; taxable
                    ' 1100.00 at 10% gives 1000.00, which leaves a difference of 100.00.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString())) / 100), 2)

                    ' The per-unit discount is that difference divided by quantity and is stored
                    ' unrounded; with quantity 5 it is 20.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))))

                    ' The total discount is read back from the stored per-unit value and rounded:
                    ' 5 × 20 = 100.00.
                    Dim calculateTotalDiscount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)

                    SetRowValue(GridView1, colTotalDiscount, calculateTotalDiscount)

                    ' The new rate is (difference + taxable value) / quantity: (100 + 1100) / 5 =
                    ' 240.00, and 240 × 5 − 100 gives back 1100.
                    Dim calculateNewRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                    SetRowValue(GridView1, col1rate, calculateNewRate)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim baseValue As Double = 0

                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString()) / 100), 2)

                    ' Here the whole difference goes to the total discount first, and the per-unit
                    ' value and rate are derived from the stored total; the same numbers give a
                    ' total of 100, 20.00 per unit and a rate of 240.00.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())

                    Dim calculateDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)

                    SetRowValue(GridView1, col1discount, calculateDiscount)

                    Dim calculateNewRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)

                    SetRowValue(GridView1, col1rate, calculateNewRate)

                End If

            End If


            ' These tax steps match the first handler, except that each rate is rounded to two
            ' decimals before the zero test, so a rate below 0.005 counts as zero.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                    Dim IGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)

                    SetRowValue(GridView1, colIGSTAmt_, IGSt)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then


                    Dim CGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)

                    SetRowValue(GridView1, colCGSTAmt_, CGSt)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then


                    Dim sgst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)

                    SetRowValue(GridView1, colSGSTAmt_, sgst)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then


                    Dim Cess As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)

                    SetRowValue(GridView1, colCESSAmt_, Cess)
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            Try
                Dim totalamount As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)))), 2)
                SetRowValue(GridView1, colTotalAmt_, totalamount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try

            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub
    ''for Custom
    Private Sub WindowsUIButtonPanel7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WindowsUIButtonPanel7.Click

        ' Treats the entry as a fixed currency amount rather than a percentage. Like the previous
        ' handler, it keeps the taxable value and raises the rate to absorb the discount.
        If TextEdit15.Text.ToString.Trim <> "" Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                ' A zero quantity skips the discount.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    ' The entry becomes the per-unit discount exactly as typed, without rounding.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())

                    ' The new rate is taxable value / quantity + per-unit discount; taxable 900,
                    ' quantity 3 and entry 15 give 315.
                    Dim calculaterate As Double = CDbl(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble((GetRowValue(GridView1, colQuantity)))) + Convert.ToDouble((TextEdit15.Text.ToString()))).ToString())

                    SetRowValue(GridView1, col1rate, calculaterate)


                    ' The total discount is quantity times the stored per-unit value, without
                    ' rounding: 3 × 15 = 45.
                    Dim calculateTotalDiscount As Double = (Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)))

                    SetRowValue(GridView1, colTotalDiscount, calculateTotalDiscount)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    ' In this branch the entry is the total discount, rounded to cents before it
                    ' is stored.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())

                    ' The rate is (taxable value + total discount) / quantity: (900 + 45) / 3 =
                    ' 315.00. When the total does not divide evenly, the rate and the per-unit
                    ' discount are each rounded on their own.
                    Dim calculateRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                    SetRowValue(GridView1, col1rate, calculateRate)

                    Dim caculateDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)

                    SetRowValue(GridView1, col1discount, caculateDiscount)


                End If

            End If

            Try
                ' The string "0" is converted to a number for this comparison, so the test acts
                ' like the numeric zero checks in the other handlers.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then

                    Dim IGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)

                    SetRowValue(GridView1, colIGSTAmt_, IGSt)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then

                    Dim CGSt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)

                    SetRowValue(GridView1, colCGSTAmt_, CGSt)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                ' A zero SGST rate keeps the stored SGST amount.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then


                    Dim sgst As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)

                    SetRowValue(GridView1, colSGSTAmt_, sgst)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then

                    Dim Cess As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)

                    SetRowValue(GridView1, colCESSAmt_, Cess)
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                Dim totalamount As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_))) + (Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2)
                SetRowValue(GridView1, colTotalAmt_, totalamount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub
    ''' <summary>
    ''' Opens the discount flyout at the pointer; Cursor.Position is given in screen coordinates.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles RebtnDiscount.DoubleClick
        Dim p As New Point(Cursor.Position.X, Cursor.Position.Y)

        FlyoutPanel3.ShowBeakForm(p, False)
    End Sub

    ''---------------------Discount End-------------------- 

End Class
