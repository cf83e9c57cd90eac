' Applies a discount entered in a flyout to the focused row of GridView1, then recomputes that
' row's tax amounts and total. There are three click handlers, and each reads its own text box.
' WindowsUIButtonPanel7 takes an amount, WindowsUIButtonPanel5 takes a percentage of the rate, and
' WindowsUIButtonPanel6 takes a percentage backed out of the taxable value. In each handler the
' grid's focused column decides whether the entry sets the per-unit discount ("1/Discount") or the
' line's total discount ("Total Discount"); the other discount field and either the rate or the
' taxable value are derived from it. Every handler then runs the same steps: the IGST, CGST, SGST
' and CESS amounts, then the total, then it clears its text box and hides FlyoutPanel3.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Filtering
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Security.Cryptography.X509Certificates

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Handles an amount entered in TextEdit15. The taxable value stays fixed and the rate is
    ''' raised by the discount, so rate minus per-unit discount still equals taxable value per unit.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
            If TextEdit15.Text.ToString().Trim() <> "" Then

                ' If any other column is focused, the discount step is skipped, but the tax and
                ' total recalculation below still runs on the row as it stands.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' Only a quantity of exactly zero skips the discount, which keeps the
                    ' divisions below from dividing by zero.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString()).ToString())
                        ' The rate is rebuilt as taxable value per unit plus the entered discount,
                        ' without rounding. Taxable 900, quantity 10 and discount 10 give a rate
                        ' of 100.
                        Dim Onerate1 As Double = CDbl((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString())
                        SetRowValue(GridView1, col1rate, Onerate1)
                        ' The total discount is quantity times the per-unit value just stored, so
                        ' 10 units at 10 give 100. It is not rounded here.
                        Dim TotalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        ' The entered amount is rounded to two places before it is stored, and the
                        ' next steps read it back from the cell rather than from the text box.
                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString()), 2).ToString())
                        ' The rate is the taxable value with the discount added back, divided by
                        ' quantity: (900 + 100) / 10 gives 100.
                        Dim Onerate1 As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, Onerate1)
                        ' The per-unit discount is the rounded share of the total. A total of 100
                        ' over 3 units stores 33.33, so per-unit times quantity can fall a little
                        ' short of the total.
                        Dim discount1 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount1)
                    End If
                End If
                ' Each tax amount is its rate as a percentage of the current taxable value,
                ' rounded to two places. A zero rate leaves that amount cell as it was. A failure
                ' in one tax step clears TextEdit15 and moves on to the next step.
                Try


                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                        ' For example, IGST at 18% on a taxable value of 900 gives 162.
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try


                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try


                Try
                    ' SGST is read by its field name straight from the focused row, not through
                    ' GetRowValue. A value CDbl cannot convert lands in the Catch.
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If


                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    ' The total is the taxable value plus all four tax amounts, including any
                    ' amount left unchanged because its rate was zero. Taxable 900 with CGST 81
                    ' and SGST 81 gives 1062.
                    Dim total = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' These two steps run only when nothing reached the outer Catch. After a logged
                ' error the flyout stays open.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If


        Catch ex As Exception
            ' The log entry names this handler and adds the exception message and the stack trace
            ' from its last "c" onward. The file is appended to, not replaced.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice  WindowsUIButtonPanel7.Click" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Handles a percentage entered in TextEdit13, taken of the current rate. Here the rate stays
    ''' fixed and the taxable value is lowered by the discount, the reverse of the amount handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If TextEdit13.Text.ToString().Trim() <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim unitDiscount As Double = 0
                        ' The per-unit discount is the percentage of the rate, rounded: rate 100
                        ' at 10% gives 10.
                        unitDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * (Convert.ToDouble(TextEdit13.Text.ToString())) / 100, 2)
                        SetRowValue(GridView1, col1discount, unitDiscount.ToString())
                        ' The taxable value is quantity times rate less the discount on every
                        ' unit, so 10 units at 100 less 10 each give 900. It uses the local
                        ' unitDiscount rather than reading the cell back.
                        Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - unitDiscount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)

                        ' The total discount is read back from the per-unit cell just written, so
                        ' 10 units at 10 give 100.
                        Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim distotal As Double = 0
                        ' The percentage is taken of the rate times the quantity, and the result is
                        ' stored as the line's whole discount. For example, rate 100 at 10% with
                        ' quantity 10 gives a total discount of 100, a taxable value of 900 and 10 per unit.
                        distotal = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * (Convert.ToDouble(TextEdit13.Text.ToString())) / 100, 2)
                        SetRowValue(GridView1, colTotalDiscount, distotal.ToString())
                        Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - distotal, 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)

                        ' The per-unit discount is the rounded share of the total computed above.
                        Dim discount1 As Double = Math.Round(distotal / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount1)
                        
                    End If
                    
                End If
                ' These tax steps compare each rate with the number zero. Because the taxable
                ' value was changed above, the amounts follow the discount: taxable 900 at CGST 9%
                ' gives 81.
                Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                End If

                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    ' As in the amount handler, SGST is read by field name from the focused row,
                    ' and a value CDbl cannot convert lands in the Catch.
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                Try


                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    ' The total for the discounted line is, for example, 900 plus IGST 162, which
                    ' gives 1062.
                    Dim total = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                ' The text box is cleared and the flyout hidden only when the outer Try did not
                ' fail.
                TextEdit13.Text = ""

                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If


        Catch ex As Exception
            ' The log entry names this handler. Its format matches the other two handlers, so
            ' entries can be told apart by button name.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice  WindowsUIButtonPanel5.Click" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Handles a percentage entered in TextEdit14, treated as a markup already included in the
    ''' taxable value. The discount is the part of the taxable value above baseValue. The taxable
    ''' value itself is left unchanged, and the rate is raised so that the line carries that
    ''' discount on top of it.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If TextEdit14.Text.ToString().Trim() <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim baseValue As Double = 0
                        ' baseValue is the value before the percentage is added. Taxable 1100 at 10%
                        ' gives 1000, leaving 100 of discount.
                        baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        ' The per-unit discount is that excess divided by quantity and is stored
                        ' without rounding. An excess of 100 over 3 units stores about 33.333.
                        SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))))

                        ' The total discount rounds quantity times the stored per-unit value, so 3
                        ' units at about 33.333 give 100.
                        Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                        ' The rate adds the excess to the taxable value and divides by quantity:
                        ' (100 + 1100) / 10 gives 120.
                        Dim Onerate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, Onerate)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        Dim baseValue As Double = 0
                        ' This is the same split as the other branch, stored directly as the
                        ' total. 1100 at 10% gives baseValue 1000 and a total discount of 100, then 10
                        ' per unit and rate 120.
                        baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString()) / 100)), 2)
                        ' The excess is stored as the total discount without further rounding,
                        ' though baseValue itself is already rounded to two places.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())

                        Dim discount1 As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount1)
                        ' The rate uses the same formula as the total-discount branch of the
                        ' amount handler.
                        Dim Onerate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, Onerate)
                    End If
                End If
                ' Each rate is rounded to two places before the comparison with zero, so a rate
                ' below 0.005 counts as zero and leaves its amount cell unchanged.
                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST))) / 100, 2))
                End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try

                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST))) / 100, 2))
                End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    ' The SGST cell value goes to Math.Round as read from the row. A value that
                    ' cannot be taken as a number lands in the Catch.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                Try
                    ' The taxable value was not changed above, so the total changes only if a tax
                    ' amount did. Taxable 1100 with IGST at 18% gives 1298.
                    Dim total = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit14.Text = ""
                End Try
                TextEdit14.Text = ""

                ' The text box is cleared and the flyout hidden only on the success path. A logged
                ' error leaves the flyout open.
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If


        Catch ex As Exception
            ' The log entry names this handler and adds the message and the stack trace from its
            ' last "c" onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice  WindowsUIButtonPanel6.Click" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
