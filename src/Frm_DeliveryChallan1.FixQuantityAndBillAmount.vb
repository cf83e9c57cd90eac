' Two buttons rewrite the focused grid row of a delivery challan from a tax-inclusive amount typed
' by the user. One spreads that amount over a typed quantity; the other forces the quantity to one
' and uses a bill amount and a rate. Both get the taxable value by dividing by one plus the summed
' CESS, IGST, SGST and CGST percentages. From that value they recompute each nonzero tax amount
' and the row total, then commit with UpdateCurrentRow and clear the inputs. Two Leave handlers
' keep the rate, bill amount and discount boxes consistent, so that rate equals bill amount plus
' discount.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.XtraBars
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Math
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Button Panel 4"
    ''' <summary>
    ''' TextEdit8 holds the tax-inclusive amount and TextEdit9 the quantity. Every later step reads
    ''' back cells of the focused row that earlier steps or stored rates supply, so the steps must
    ''' run in this order.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Blank text is turned away, the amount only as the exact text "0" and the quantity
            ' whenever it equals zero. The quantity divides the discount below.
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0 Then
                ' The gross value is the quantity times the stored per-unit rate. For example, 2
                ' times 550 gives 1100.00, which the discount step below compares against the
                ' taxable value.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                ' This total is overwritten by the recomputed total further down. It stays only if
                ' that later step throws.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))

                Dim _TaxableValue As Double = 0
                ' This removes the tax from the typed amount. With 1180 entered, CGST 9 and SGST
                ' 9, the value is 1180 / (1 + 18/100) = 1000.00.
                _TaxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                ' The taxable value is stored as text with two decimals in the current culture.
                ' Later steps read it back and convert it to a number again.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(_TaxableValue).ToString("F"))

                ' This is the per-unit discount. Continuing the example, (1100 - 1000) / 2 =
                ' 50.00.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - _TaxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))
                ' Quantity and per-unit discount are read back from the row, so the total discount
                ' here is 2 * 50 = 100.00.
                Dim _TotaloDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, _TotaloDiscount)
                Try
                    ' A tax is recomputed only when its rate is nonzero. With a zero rate the
                    ' stored amount cell is left as it was, and the total below still adds it.
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    ' Clearing the inputs here does not stop the method. The remaining taxes and
                    ' the total are still processed.
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    ' The total is rebuilt from the parts: 1000 + 90 + 90 + 0 + 0 = 1180.00. After
                    ' rounding at each step it can differ from the typed amount by a cent or so.
                    Dim _TotalAmt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, _TotalAmt)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' This commits the edited values of the focused row before the inputs are cleared.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Delivery Challan1 WindowsUIButtonPanel4.Click" & System.Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "Button Panel 2"
    ''' <summary>
    ''' txtBillAmt holds the tax-inclusive bill amount and txtRate the per-unit rate. The row is
    ''' rewritten as a single unit priced at that bill.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" And txtRate.Text.ToString().Trim() <> "" Then
                Dim d_Bill As Double = 0
                Dim d_Rate As Double = 0
                ' Both entries are checked with TryParse before any cell is touched, so bad text
                ' never half-updates the row.
                If Not Double.TryParse(txtBillAmt.Text.ToString().Trim(), d_Bill) OrElse Not Double.TryParse(txtRate.Text.ToString().Trim(), d_Rate) Then
                    MessageBox.Show("Please Enter valid numeric values.")
                    Exit Sub
                End If

                ' A zero stored quantity skips the whole update.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    ' The quantity is forced to one, so the per-unit and total discount below are
                    ' the same number.
                    SetRowValue(GridView1, colQuantity, "1")
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))

                    Dim _TaxableValue As Double = 0
                    ' Unlike the quantity button, the quotient is not rounded here. Only the "F"
                    ' format on the next line cuts it to two decimals.
                    _TaxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(_TaxableValue).ToString("F"))

                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2))
                    ' The discount is the rate minus the taxable value read back. With a bill of
                    ' 1180, a rate of 1100 and 18% tax, this is 1100 - 1000.00 = 100.00.
                    Dim _discount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, _discount)
                    ' The same figure goes into the total discount because the quantity was just
                    ' set to one.
                    SetRowValue(GridView1, colTotalDiscount, _discount)
                    Try
                        ' Only the IGST rate is rounded before the zero test. The CGST, SGST and
                        ' CESS tests below compare the raw value.
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' The total is taxable value plus the four tax amounts. Any amount whose
                        ' rate was zero keeps its earlier cell value.
                        Dim _TotalAmt As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, _TotalAmt)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' This commits the focused row's edits.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                End If
                ' Runs whether or not the row was updated, so a row whose quantity is zero
                ' loses the entries with no message.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Unlike the quantity button, nothing is cleared when an exception reaches this point,
            ' so the user's entries stay in the boxes.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Delivery Challan1 WindowsUIButtonPanel2.Click" & System.Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "Discount and Rate Calculation"
    ''' <summary>
    ''' The relation rate = bill amount + discount is kept here. If a bill amount exists, the
    ''' discount is derived; otherwise the bill amount is derived from rate and discount.
    ''' </summary>
    Private Sub txtRate_Leave(sender As Object, e As EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim <> "" Then
                    ' For example, a rate of 1100 and a bill of 1000 give a discount of 100.00.
                    txtDis.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtBillAmt.Text)).ToString("F")
                End If
            Else
                If txtDis.Text.ToString().Trim <> "" AndAlso txtRate.Text.ToString().Trim <> "" Then
                    ' When no bill amount has been entered, it is filled as rate minus discount;
                    ' 1100 - 100 gives 1000.00.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
            ' Only a FormatException from non-numeric text is reported. The boxes keep whatever
            ' they held.
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub


    ''' <summary>
    ''' This mirrors the rate handler. A present bill amount stays fixed and the rate is derived
    ''' from it; otherwise the bill amount is derived.
    ''' </summary>
    Private Sub txtDis_Leave(sender As Object, e As EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtDis.Text.ToString().Trim <> "" Then
                    ' For example, a bill of 1000 plus a discount of 100 sets the rate to 1100.00,
                    ' overwriting any rate already typed.
                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text) + Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            Else
                If txtDis.Text.ToString().Trim <> "" AndAlso txtRate.Text.ToString().Trim <> "" Then
                    ' This runs only when the bill amount is blank and both discount and rate are
                    ' filled, giving bill = rate - discount.
                    txtBillAmt.Text = (Convert.ToDouble(txtRate.Text) - Convert.ToDouble(txtDis.Text)).ToString("F")
                End If
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub
#End Region

End Class
