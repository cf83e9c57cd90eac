' Turns a value typed into a flyout panel into the discount, rate and tax figures of an
' invoice-return grid row. Each of three button handlers reads its own text box: one applies a
' percentage of the rate, one backs a percentage discount out of the taxable value, and one takes
' a fixed amount. The focused column, "1/Discount" or "Total Discount", decides whether the entry
' sets the per-unit or the whole-line discount. Every handler then recomputes the IGST, CGST, SGST
' and CESS amounts from the taxable value, sums them into the total amount, clears its input and
' hides FlyoutPanel3. Double-clicking RebtnDiscount opens that panel at the cursor.
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Runtime
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Fly Out Panel Discount Button Code"
    ''' <summary>
    ''' Applies the percentage in TextEdit13 to the rate, so the discount lowers the taxable value
    ''' while the rate stays as it is. Blank input only shows a message and leaves the flyout open.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        If (TextEdit13.Text.ToString.Trim <> "") Then
            ' The focused column picks which figure the percentage sets. With any other column
            ' focused, only the tax amounts and the total below are recomputed.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity leaves the discount unchanged.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The per-unit discount is the percentage of the one-unit rate. For example,
                    ' rate 200 at 10 gives 20.00.
                    Dim Discount As Double = 0 : 'Discount Value is Vary Instand and 1 pic of the Rate
                    Discount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate))) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, col1discount, Discount.ToString())
                    ' The taxable value is quantity times rate, less quantity times the per-unit
                    ' discount: 3 × 200 − 3 × 20 = 540.
                    Dim taxableValue As Double
                    'Taxble Amt Value Is Vary
                    taxableValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (Discount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, taxableValue)
                    ' Reads the per-unit discount back from the grid, so it depends on the value
                    ' stored just above: 3 × 20 = 60.
                    Dim TotalDis As Double 'Total discount in Forn Pic Rate *Qty
                    TotalDis = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * Convert.ToDouble(GetRowValue(GridView1, col1discount))), 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDis)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' A zero quantity skips the division by quantity below.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' Here the percentage applies to the whole line value. Rate 200 × quantity 3
                    ' at 10 gives a total discount of 60, a taxable value of 540 and 20 per unit.
                    Dim Discount As Double = 0
                    Discount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, Discount.ToString())
                    Dim TaxableValue As Double
                    TaxableValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - Discount, 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValue)
                    ' The per-unit share is rounded on its own, so it may not multiply back
                    ' exactly to the total. For example, 100 over 3 gives 33.33.
                    Dim onePic As Double
                    onePic = Math.Round(Discount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, onePic)
                End If
            End If

            ' Each tax amount is the taxable value times its percentage over 100, so 540 at 9
            ' gives 48.60. A zero percentage leaves the existing amount as it was, and that amount
            ' still enters the total.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                ' A failed conversion only clears the input. The later steps still run.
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
                ' SGST is read by field name on the focused row instead of through GetRowValue.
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
            ' The total amount is the taxable value plus all four tax amounts, read back after
            ' they are written. With no IGST or cess, 540 + 48.60 + 48.60 = 637.20.
            Try
                Dim totaltaxable As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totaltaxable)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The input is cleared and the flyout hidden even when a step above failed or was
            ' skipped, so the panel closes after every nonblank entry.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

#End Region

#Region "Fly Out Panel Taxble Button Code"
    ''' <summary>
    ''' Treats the percentage in TextEdit14 as a discount already inside the taxable value. The
    ''' taxable value stays fixed, and the rate is raised so that rate times quantity, minus the
    ''' total discount, equals it. TryParse turns non-numeric text away with the same message as
    ''' blank input.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Dim percentValue As Double
        If (TextEdit14.Text.ToString.Trim <> "") AndAlso Double.TryParse(TextEdit14.Text.ToString, percentValue) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    ' baseValue is the taxable value with the percentage taken out. For example,
                    ' 1100 at 10 gives 1000, which leaves a discount of 100.
                    baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                    ' The per-unit discount is stored unrounded; with quantity 4 it is 25.
                    SetRowValue(GridView1, col1discount, (((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))

                    Dim TotalDiscount As Double
                    ' This step reads back the per-unit discount stored just above, so the two
                    ' lines must stay in this order.
                    TotalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                    Dim Rate As Double
                    ' The rate is the discount plus the taxable value, spread per unit: (100 +
                    ' 1100) / 4 = 300.
                    Rate = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - baseValue + (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, Rate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                    ' The total discount is the whole share taken out, 100 in the example. The
                    ' per-unit figure and the rate below read it back from the grid.
                    SetRowValue(GridView1, colTotalDiscount, (((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)))) - baseValue).ToString())

                    Dim onePic As Double
                    onePic = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, onePic)


                    Dim Rate As Double
                    ' (1100 + 100) / 4 = 300, which matches the per-unit branch.
                    Rate = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, Rate)
                End If
            End If
            ' This handler never changes the taxable value, so the tax amounts and the total are
            ' recomputed from the value the row already had.
            Try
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
                If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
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
                Dim totaltaxible As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totaltaxible)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

#End Region


#Region "Fly Out Panel Rate Button Code"
    ''' <summary>
    ''' Takes a fixed amount from TextEdit15 instead of a percentage. Like the taxable button, it
    ''' keeps the taxable value and derives the rate from it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Dim amountValue As Double
        If (TextEdit15.Text.ToString.Trim <> "") AndAlso Double.TryParse(TextEdit15.Text.ToString, amountValue) Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then

                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then ' Button ('/Unit Disc' OR '1 Qty Disc') Clicks but Qty not Entered data at that time this condition is checkk to avoid Divide by zero Error.
                    ' The amount is stored as the per-unit discount as typed, with no rounding.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())
                    ' The rate is the taxable value per unit plus that discount. With taxable
                    ' value 540, quantity 3 and amount 20, the rate is 200. The sum is turned into
                    ' a string and back into a Double on assignment.
                    Dim rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString() 'Rate side Fomula is changed (Note: 1/unit Disc said without TSALE Calculate Actual rate so ((Btaxable/Qty)+1disc Rate))
                    SetRowValue(GridView1, col1rate, rate)

                    Dim TotalDiscount As Double
                    ' The total discount is quantity times the stored per-unit discount, 60 here,
                    ' and is left unrounded.
                    TotalDiscount = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If (CDbl(GetRowValue(GridView1, colQuantity)) <> 0) Then
                    ' Here the amount is the total discount, rounded to two places before it is
                    ' stored and read back.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())
                    ' The rate and the per-unit discount both come from that total. With taxable
                    ' value 540, total discount 60 and quantity 3, the rate is 200 and the
                    ' per-unit discount 20.
                    Dim rate As Double = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))
                    SetRowValue(GridView1, col1rate, Math.Round(rate, 2))
                    Dim onePic As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, onePic)
                End If
            End If

            Try
                ' These tax steps match the other buttons. The string "0" in these comparisons is
                ' compared as a number.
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
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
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
                Dim totaltaxable As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totaltaxable)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            ' As in the other handlers, the panel closes after any numeric entry, whatever the
            ' focused column.
            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens the shared discount flyout at the mouse pointer. The three handlers above close it
    ''' with HideBeakForm once a value has been applied.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)


    End Sub

End Class
