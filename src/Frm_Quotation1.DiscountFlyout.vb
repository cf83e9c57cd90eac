Imports System.IO
Imports System.Data.SqlClient
Imports System.IO.File, System.IO.Directory, System.IO.Path
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies TextEdit13 as a percentage of the unit rate. The focused column decides whether that
    ''' percentage sets the per-unit discount or the total discount. Any other focused column skips
    ''' straight to the tax recalculation.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If TextEdit13.Text.ToString().Trim() = "" Then
                MessageBox.Show("Please Enter some value.")
                Exit Sub
            End If
            ' The column's FieldName must match "1/Discount" or "Total Discount" exactly for a
            ' discount to be written. With any other column focused, the tax and total steps below
            ' still run against the taxable value already in the row.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips the discount step.
                If CDbl(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim unitDiscount As Double = Nothing
                    ' The per-unit discount is rounded before it is multiplied by quantity. For
                    ' example, rate 200 at 10% gives 20.00; with quantity 3, taxable value is 600
                    ' - 60 = 540.00.
                    unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, col1discount, unitDiscount.ToString())

                    ' Taxable value is built from the already rounded per-unit discount. For
                    ' example, rate 33.33 at 10% gives 3.33 per unit; with quantity 3 this is
                    ' 99.99 - 9.99 = 90.00.
                    Dim taxable_value As Double = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate))) - (unitDiscount * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity))), 2)
                    GlobalModule.SetRowValue(GridView1, colTaxableValues, taxable_value)

                    ' With the rate 33.33 example, this gives 3 × 3.33 = 9.99. That matches the
                    ' discount already taken out of the taxable value, so rate × quantity - total
                    ' discount equals taxable.
                    Dim total_disc As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount)), 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, total_disc)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim variable_totaldiscount As Double = Nothing
                    ' The percentage is taken of the unit rate multiplied by quantity.
                    ' For example, rate 200 at 10% with quantity 4 gives total 80.00, taxable
                    ' 720.00 and per-unit 20.00.
                    variable_totaldiscount = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString()) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colTotalDiscount, variable_totaldiscount.ToString())

                    Dim taxable_value As Double = Math.Round((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity))) - variable_totaldiscount, 2)
                    GlobalModule.SetRowValue(GridView1, colTaxableValues, taxable_value)

                    ' Dividing the rounded total back by quantity can lose a paisa. For example,
                    ' rate 33.33 at 10% with quantity 3 gives a total of 10.00 but a per-unit
                    ' value of 3.33, and 3.33 × 3 = 9.99.
                    Dim disc As Double = Math.Round(variable_totaldiscount / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                    GlobalModule.SetRowValue(GridView1, col1discount, disc)
                End If
            End If
            ' Each tax amount has its own Try, so a rate cell that cannot convert (for example
            ' DBNull) only clears the input box while the other amounts and the total are still
            ' computed. A zero rate leaves the stored amount as it was.
            Try
                ' The tax steps run after the discount branch, so they read the taxable value it
                ' just wrote. Moving them above the branch would price the old taxable value. Only
                ' the IGST rate is rounded before the zero test, so a rate of 0.004 counts as zero
                ' here but not for CGST.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                    Dim totaligstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colIGSTAmt_, totaligstamount)
                End If
            Catch ex As Exception
                ' Clearing the box here does not stop the remaining steps. The box is cleared
                ' again at the end of a normal run anyway.
                TextEdit13.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                    Dim totalcgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCGSTAmt_, totalcgstamount)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' SGST is read by field name rather than through colSGST.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                    ' For example, taxable 540 at SGST 9 gives 540 × 9 / 100 = 48.60.
                    Dim totalsgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colSGSTAmt_, totalsgstamount)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                    Dim totalcessamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                    GlobalModule.SetRowValue(GridView1, colCESSAmt_, totalcessamount)
                End If
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            Try
                ' IGST and CGST/SGST are all added, so whichever are zero contribute nothing. For
                ' example, taxable 540 with CGST 9% and SGST 9% gives 540 + 48.60 + 48.60 =
                ' 637.20.
                Dim final As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + _
                Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + _
                Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + _
                Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + _
                Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                ' The total is written last, after the four amounts. If an amount's Try failed,
                ' that cell keeps its earlier value and that stale value is what gets summed here.
                GlobalModule.SetRowValue(GridView1, colTotalAmt_, final)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The box is cleared after every successful apply, ready for the next value.
            TextEdit13.Text = ""
        Catch ex As Exception
            ' The log path is relative to the executable folder, under Setting.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation1 WindowsUIButtonPanel5.Click" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Treats TextEdit14 as a target percentage: the current taxable value is taken as a base
    ''' marked up by that percentage.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel6.Click
        ' Neither branch here writes taxable value. Instead, rate and discount are rebuilt around
        ' it, so rate × quantity - total discount should come back to the unchanged taxable value,
        ' give or take rounding.
        Try
        ' As in the first handler, only a blank entry is refused. A non-numeric percentage reaches
        ' the outer Catch.
        If TextEdit14.Text.ToString().Trim() = "" Then
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
        If GridView1.FocusedColumn.FieldName = "1/Discount" Then
            If Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                Dim baseValue As Double = Nothing
                ' For example, taxable 540 at 8% gives base 540 / 1.08 = 500.00.
                baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100))), 2)
                ' The per-unit discount is not rounded here. For example, (540 - 500) / 3 =
                ' 13.333…
                GlobalModule.SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))

                ' Reads back the unrounded per-unit value just stored. For example, 13.333… × 3
                ' rounds to 40.00.
                Dim total_disc As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, total_disc)

                ' With the numbers above, this gives ((540 - 500) + 540) / 3 = 193.33. Taxable
                ' value is not rewritten in this handler, so the tax amounts below use the
                ' unchanged taxable value.
                Dim rate As Double = Math.Round(((Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                ' With the worked numbers, 193.33 × 3 = 579.99, and 579.99 - 40.00 = 539.99.
                ' Rounding the rate leaves the rebuilt line a paisa under the taxable value of
                ' 540.
                GlobalModule.SetRowValue(GridView1, col1rate, rate)
            End If
        ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
            If Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                Dim baseValue As Double = Nothing
                ' For example, taxable 540 at 8% gives 500.00, so total discount is 40.00,
                ' per-unit discount is 13.33 and rate is (540 + 40) / 3 = 193.33.
                baseValue = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())

                Dim Variable_disc As Double = Math.Round(Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                GlobalModule.SetRowValue(GridView1, col1discount, Variable_disc)

                ' The rate adds the total discount cell, not baseValue, back onto taxable value.
                ' For example, (540 + 40) / 3 = 193.33.
                Dim variable_rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)), 2)
                GlobalModule.SetRowValue(GridView1, col1rate, variable_rate)
            End If
        End If
        Try
            ' Because taxable value was not changed above, each amount comes out as it would from
            ' the row's current rates. Only a rate that changed since the last calculation
            ' produces a different amount.
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                Dim totaligstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colIGSTAmt_, totaligstamount)
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then
                Dim totalcgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colCGSTAmt_, totalcgstamount)
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            ' SGST is read by field name, and its rate is rounded before the zero test, like the
            ' other rates in this handler.
            If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                Dim totalsgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colSGSTAmt_, totalsgstamount)
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then
                Dim totalcessamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colCESSAmt_, totalcessamount)
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            Dim final As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + _
            Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
            ' The total is the unchanged taxable value plus the four tax amounts, each already
            ' rounded to two decimals.
            GlobalModule.SetRowValue(GridView1, colTotalAmt_, final)
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        ' The box is cleared after a normal run, so the next apply needs a fresh percentage.
        TextEdit14.Text = ""
        Catch ex As Exception
            ' Same log file and format as the other discount buttons, tagged with this handler's
            ' name.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation1 WindowsUIButtonPanel6.Click" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Treats TextEdit15 as a fixed money amount, per unit or in total depending on the focused
    ''' column.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel7.Click
        ' Both branches derive the rate from the current taxable value, so taxable value itself is
        ' never rewritten here. The tax amounts that follow are therefore based on the same
        ' taxable value as before.
        Try
        ' Only a blank entry is refused. A non-numeric amount fails later in a branch and is
        ' logged by the outer Catch.
        If TextEdit15.Text.ToString().Trim() = "" Then
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
        If GridView1.FocusedColumn.FieldName = "1/Discount" Then
            If CDbl(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                ' The rate is rebuilt as taxable per unit plus the discount. For example, taxable
                ' 540, quantity 3 and amount 15 give rate 195 and total discount 45. These values
                ' are not rounded.
                GlobalModule.SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())
                Dim var_rate As Double = ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString()
                GlobalModule.SetRowValue(GridView1, col1rate, var_rate)

                ' Multiplies the stored per-unit amount by quantity without rounding. For example,
                ' 3 × 15 = 45.
                Dim total_disc As Double = Convert.ToDouble(GlobalModule.GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GlobalModule.GetRowValue(GridView1, col1discount))
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, total_disc)
            End If
        ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
            If CDbl(GlobalModule.GetRowValue(GridView1, colQuantity)) <> 0 Then
                ' For example, a total of 45 with taxable 540 and quantity 3 gives rate (540 + 45)
                ' / 3 = 195.00 and per-unit 15.00.
                GlobalModule.SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())

                Dim variable_rate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                GlobalModule.SetRowValue(GridView1, col1rate, variable_rate)

                ' For example, a total of 10 with quantity 3 gives 3.33 per unit, while the stored
                ' total stays 10.00.
                Dim disc As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                GlobalModule.SetRowValue(GridView1, col1discount, disc)
            End If
        End If
        ' The same four tax steps as the other handlers follow. Each one multiplies the unchanged
        ' taxable value by its rate and skips a zero rate.
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                Dim totaligstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colIGSTAmt_, totaligstamount)
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                Dim totalcgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colCGSTAmt_, totalcgstamount)
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            ' SGST is read by field name rather than through colSGST.
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                Dim totalsgstamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colSGSTAmt_, totalsgstamount)
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                Dim totalcessamount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)
                GlobalModule.SetRowValue(GridView1, colCESSAmt_, totalcessamount)
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            Dim final As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + _
            Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + _
            Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2)
            ' The total becomes taxable value plus whatever tax amounts the row now holds, rounded
            ' to two decimals.
            GlobalModule.SetRowValue(GridView1, colTotalAmt_, final)
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        ' Reached only when no exception escaped to the outer Catch, which leaves the box as
        ' typed.
        TextEdit15.Text = ""
        Catch ex As Exception
            ' The tag names this handler so log entries from the three discount buttons can be
            ' told apart.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", "Quotation1 WindowsUIButtonPanel7.Click" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the discount flyout at the mouse position; TextEdit13 to TextEdit15 and the apply
    ''' buttons sit on it.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As System.EventArgs) Handles RebtnDiscount.DoubleClick
        ' Cursor.Position is in screen coordinates, so the flyout appears where the pointer is at
        ' the moment of the double-click, not at a fixed spot on the form.
        Me.FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub
End Class
