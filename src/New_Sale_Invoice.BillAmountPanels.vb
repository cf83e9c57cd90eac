' Lets the user reset the focused row of GridView1 on a sale invoice from a tax-inclusive amount,
' using two flyout entry panels. One button takes a total and a quantity; the other takes a bill
' amount and a per-unit rate, with a discount box kept in step by the Leave handlers so that rate
' equals bill plus discount. Both buttons follow the same order: write the total and quantity,
' back out the taxable value from the row's summed tax percentages, and derive the discount. They
' then compute each tax amount from the taxable value and re-sum the total. Finally they commit
' the row, clear the entry boxes and hide FlyoutPanel1.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports JalteNix.CurrencyConverter
Imports System.IO
Imports JalteNix.NumberToWordsConverter
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Button Click"


    ''' <summary>
    ''' Applies a typed total (TextEdit8) and quantity (TextEdit9) to the focused row. Any exception
    ''' that escapes the inner handlers cancels the row's pending edits, clears both boxes, shows
    ''' the message and appends the error to Setting\log.txt under the startup folder.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Both the total and the quantity must be non-blank and not the literal text "0",
            ' and the quantity must not parse to a zero value.
            Dim qtyValue As Double
            If Not TextEdit8.Text.Trim = "" And Not TextEdit9.Text.Trim = "" And Not TextEdit8.Text.Trim = "0" And Not TextEdit9.Text.Trim = "0" And Not (Double.TryParse(TextEdit9.Text.Trim, qtyValue) AndAlso qtyValue = 0) Then
                ' Gross amount at the row's current unit rate, e.g. quantity 2 at a 1/Rate of 60
                ' gives 120.
                Dim amt = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble((GridView1).GetRowCellValue((GridView1).FocusedRowHandle, "1/Rate")), 2)

                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString)

                Dim TV As Double = 0
                ' Back out the pre-tax value from the tax-inclusive total by dividing by dratenex
                ' the summed rates. For example, a total of 118 with CGST 9 and SGST 9 gives 118 /
                ' 1.18 = 100.00.
                TV = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TV).ToString("F"))

                ' Per-unit discount is the gap between the gross amount and the taxable value,
                ' spread over the quantity, e.g. (120 - 100) / 2 = 10.
                SetRowValue(GridView1, col1discount, Math.Round(((amt - TV) / Convert.ToDouble(TextEdit9.Text.ToString)), 2))


                ' Total discount is quantity times the per-unit discount read from the row, e.g. 2
                ' × 10 = 20.
                Dim totaldis = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble((GridView1).GetRowCellValue((GridView1).FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldis)
                Try
                    ' A nonzero rate converts to True, so a tax with a zero rate leaves its amount
                    ' column untouched. An exception here, such as a non-numeric cell, clears the
                    ' entry boxes, but the remaining taxes are still processed.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' Same pattern for CGST: the amount is the taxable value times the rate over
                    ' 100, kept to two decimals.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' Same pattern for SGST; e.g. a taxable value of 100 at 9 gives 9.00.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' Same pattern for CESS, which is skipped when its rate is zero.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' Rebuilds the total from the rounded parts, overwriting the typed total
                    ' written earlier. Rounding can move it by a cent: a total of 50 at 9 + 9
                    ' gives a taxable value of 42.37 and two amounts of 3.81, so the stored total
                    ' becomes 49.99.
                    Dim toalamt = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, colTotalAmt_, toalamt)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the focused row's edits before the boxes are cleared and the flyout
                ' closes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            GridView1.CancelUpdateCurrentRow()
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice WindowsUIButtonPanel4.Click " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Applies a bill amount and a per-unit rate to the focused row as a single unit. Failures that
    ''' escape the inner handlers are only appended to the log; no message is shown, and the row's
    ''' pending edits are not cancelled here.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As System.Object, e As System.EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If Not txtBillAmt.Text.ToString().Trim() = "" And Not txtRate.Text.ToString().Trim() = "" Then
                Dim parsed_ As Double
                ' Both boxes must parse as numbers. The parsed value itself is discarded, and the
                ' text is converted again below.
                If Not Double.TryParse(txtBillAmt.Text.Trim, parsed_) OrElse Not Double.TryParse(txtRate.Text.Trim, parsed_) Then
                    MessageBox.Show("Please enter a valid number.")
                    Exit Sub
                End If
                ' Row edits happen only when the row's existing Quantity is nonzero. In either
                ' case the boxes are cleared and the flyout hidden below.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    ' Quantity is forced to 1, so the bill amount is also the per-unit price.
                    SetRowValue(GridView1, colQuantity, "1")
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))


                    Dim taxableValue = 0.0

                    ' The taxable value is not rounded here; the "F" format below shows it to two
                    ' decimals. For example, a bill of 118 at 18% total tax gives 100.00.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' Discount is the entered rate minus the taxable value, e.g. 130 - 100 = 30.
                    ' Because the quantity is 1, the same figure serves as both the unit and the
                    ' total discount.
                    Dim unitDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    SetRowValue(GridView1, colTotalDiscount, unitDiscount)

                    Try
                        ' A nonzero IGST rate converts to True, so only taxed rows get an IGST
                        ' amount. An error clears all three entry boxes and processing moves on to
                        ' the next tax.
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' Same check for CGST, except the rate is converted without rounding
                        ' first.
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' Same check and formula for SGST.
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' Same check and formula for CESS.
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' Recomputes the row total as taxable value plus all four tax amounts,
                        ' replacing the bill amount written earlier.
                        Dim toalamt = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, toalamt)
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
                ' Runs whether or not the row was edited, so a zero-quantity row still closes the
                ' panel with empty boxes.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice WindowsUIButtonPanel2.Click " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

#Region "Text Leave"
    ''' <summary>
    ''' Keeps rate = bill + discount when the rate box loses focus. With a bill present, the
    ''' discount becomes rate minus bill, e.g. 130 - 118 = 30.00. With no bill, but with a discount
    ''' and a rate, the bill becomes rate minus discount. Text that does not parse leaves every box
    ''' unchanged.
    ''' </summary>
    Private Sub txtRate_Leave(sender As System.Object, e As System.EventArgs) Handles txtRate.Leave
        If Not txtBillAmt.Text.ToString().Trim() = "" Then

            If Not txtRate.Text.ToString().Trim() = "" Then

                Dim rate_ As Double
                Dim bill_ As Double
                If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtBillAmt.Text, bill_) Then
                    txtDis.Text = (rate_ - bill_).ToString("F")
                End If
            End If
        Else
            If Not txtDis.Text.ToString().Trim() = "" Then
                If Not txtRate.Text.ToString().Trim() = "" Then


                    Dim rate_ As Double
                    Dim dis_ As Double
                    If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                        txtBillAmt.Text = (rate_ - dis_).ToString("F")
                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same relation when the discount box loses focus. With a bill present, the rate becomes bill
    ''' plus discount, e.g. 118 + 30 = 148.00. Otherwise, if a rate is present, the bill becomes
    ''' rate minus discount.
    ''' </summary>
    Private Sub txtDis_Leave(sender As System.Object, e As System.EventArgs) Handles txtDis.Leave
        If Not txtBillAmt.Text.ToString().Trim() = "" Then

            If Not txtDis.Text.ToString().Trim() = "" Then

                Dim bill_ As Double
                Dim dis_ As Double
                If Double.TryParse(txtBillAmt.Text, bill_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                    txtRate.Text = (bill_ + dis_).ToString("F")
                End If
            End If
        Else
            If Not txtDis.Text.ToString().Trim() = "" Then
                If Not txtRate.Text.ToString().Trim() = "" Then
                    Dim rate_ As Double
                    Dim dis_ As Double
                    If Double.TryParse(txtRate.Text, rate_) AndAlso Double.TryParse(txtDis.Text, dis_) Then
                        txtBillAmt.Text = (rate_ - dis_).ToString("F")
                    End If
                End If
            End If

        End If
    End Sub


#End Region

End Class
