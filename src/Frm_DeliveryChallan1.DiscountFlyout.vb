' Recalculates the discount, rate, tax and total columns of a grid row from a value typed into one
' of three entry boxes, and opens a flyout panel when the discount button is double-clicked. Each
' of the three click handlers runs in the same order. First a discount step, chosen by whether the
' focused column is "1/Discount" or "Total Discount", writes the discount fields and either the
' taxable value or the rate. Next the IGST, CGST, SGST and CESS amounts are derived from the row's
' taxable value, and last the total amount is summed from those results. The first handler takes a
' percentage of the rate, the second backs a percentage out of the taxable value, and the third
' applies a fixed amount.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports JalteNix.EInvoice2
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies the percentage in TextEdit13 as a discount off the rate, so the taxable value falls
    ''' while the rate stays fixed. Example for "1/Discount" with rate 200, quantity 3 and 10
    ''' entered: the unit discount is 20, the taxable value is 600 minus 60, or 540, and the total
    ''' discount is 60. "Total Discount" reaches the same figures by discounting rate times quantity
    ''' and then dividing by quantity.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Dim enteredPercent As Double
        ' An entry must be both non-blank and parsable as a number here, a test the other two
        ' handlers do not make.
        If TextEdit13.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit13.Text.ToString, enteredPercent) Then

            ' If any other column has focus, no discount field changes, but the tax amounts and
            ' the total below are still recomputed from the current taxable value.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity leaves the row as it was. This also keeps the later
                ' divisions by quantity off zero.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim unitDiscount As Double = 0
                    ' This is rounded to two places before use, so the taxable value below comes
                    ' from the rounded unit discount, not the exact percentage.
                    unitDiscount = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate))) * (Convert.ToDouble(TextEdit13.Text.ToString)) / 100, 2)
                    SetRowValue(GridView1, col1discount, unitDiscount.ToString)  '  calculate once discount for one item
                    Dim TaxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * (Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableValue) ' calculate Taxable value
                    ' The unit discount is read back from the grid cell just written, not taken
                    ' from the local variable.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount) ' Total discount for item 
                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim Totdiscount As Double = 0
                    ' The percentage here is applied to rate times quantity. The per-unit figure
                    ' below is this amount divided by quantity.
                    Totdiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2) 'calculate Total discount
                    SetRowValue(GridView1, colTotalDiscount, Totdiscount.ToString)
                    Dim Taxablevalue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - Totdiscount, 2)
                    SetRowValue(GridView1, colTaxableValues, Taxablevalue)
                    ' Because the total is rounded before it is divided, unit discount times
                    ' quantity can miss the total by a cent. For rate 3.33, quantity 3 and 10%,
                    ' the total is 1.00 and the unit discount 0.33, which times 3 gives 0.99.
                    Dim one_discount As Double = Math.Round(Totdiscount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, one_discount) '  1/Discount
                End If
            End If

            ' A tax amount is rewritten only when its rate is non-zero, so a zero rate leaves the
            ' cell's earlier amount in place, and that amount still enters the total. The taxes
            ' must follow the discount step because they read the taxable value it just wrote.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))

                End If
            Catch ex As Exception
                ' On a failure the entry is cleared, a message is shown and the handler stops, so
                ' the later tax amounts and the total keep their old values.
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub

            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub

            End Try

            Try
                ' SGST is read by field name at the focused row handle, not through GetRowValue,
                ' but the amount is still computed from colSGST.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))

                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub

            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))

                End If
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")
                Exit Sub

            End Try

            Try
                ' This runs last so that it adds the tax amounts written above.
                Dim Total_Amount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, Total_Amount)
            Catch ex As Exception
                TextEdit13.Text = ""
                MessageBox.Show("Please check the tax values of this row.")

            End Try
            TextEdit13.Text = ""

        Else
            ' With an empty, blank or non-numeric entry, nothing in the row changes.
            MessageBox.Show("Please Enter some value.")

        End If

    End Sub

    ''' <summary>
    ''' Treats the row's taxable value as already including the percentage in TextEdit14. It splits
    ''' that share off as the discount and raises the rate so that rate times quantity, minus the
    ''' discount, still equals the unchanged taxable value. Example with taxable value 1100, 10
    ''' entered and quantity 4: the base is 1000, the discount 100 and the unit discount 25, and the
    ''' rate is (100 + 1100) / 4, or 300.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        ' Only a blank entry is turned away here, and the text is converted directly in the
        ' formulas below.
        If TextEdit14.Text.ToString.Trim <> "" Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    baseValue = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString)) / 100)), 2)
                    ' The unit discount is stored unrounded. The next line's total discount is
                    ' quantity times that stored value, rounded.
                    SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                    Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                    Dim rate As Double = Math.Round((((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0
                    baseValue = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString)) / 100)), 2)

                    ' Here the unrounded difference is stored as the total discount, and the unit
                    ' discount is derived from it, the reverse of the "1/Discount" branch.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)
                    Dim one_discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, one_discount)
                    Dim rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                End If
            End If

            ' A failure in this block only clears the entry box. No message is shown, and the
            ' remaining tax amounts and the total are still attempted.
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
                Dim TotalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, TotalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""

            End Try

            TextEdit14.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")

        End If

    End Sub
    ''' <summary>
    ''' Applies the fixed amount in TextEdit15 as the discount, keeping the taxable value and
    ''' raising the rate to absorb it. Example for "1/Discount" with taxable value 540, quantity 3
    ''' and 20 entered: the rate becomes 180 + 20, or 200, and the total discount 60.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim <> "" Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' In this branch the unit discount, the rate and the total discount are all
                    ' stored without rounding.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(TextEdit15.Text.ToString)).ToString)
                    Dim rate As Double = (((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + (Convert.ToDouble(TextEdit15.Text.ToString))).ToString
                    SetRowValue(GridView1, col1rate, rate)
                    Dim Total_Discount As Double = (Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * (Convert.ToDouble(GetRowValue(GridView1, col1discount)))
                    SetRowValue(GridView1, colTotalDiscount, Total_Discount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' For "Total Discount" with 60 entered, taxable value 540 and quantity 3, the
                    ' rate is (540 + 60) / 3, or 200, and the unit discount is 20.
                    SetRowValue(GridView1, colTotalDiscount, (Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2)).ToString)
                    Dim rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + (Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    Dim one_discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, one_discount)
                End If
            End If

            Try
                If (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)) <> "0" Then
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
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> "0" Then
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
                Dim TotalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, TotalAmount)
            Catch ex As Exception
                TextEdit15.Text = ""

            End Try
            ' The box is cleared here as well as in each failure branch, so it is empty after
            ' every click that got past the blank check.
            TextEdit15.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")

        End If

    End Sub

    ''' <summary>
    ''' Opens FlyoutPanel3 as a beak form at the mouse pointer's current screen position.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub
End Class
