' Re-prices the focused row of GridView1 from a tax-inclusive amount typed into FlyoutPanel1. Both
' handlers get a taxable value by dividing that amount by one plus the summed CESS, IGST, SGST and
' CGST percentages. They then set a discount against the row's rate, write each nonzero tax
' amount, and rebuild the row total as taxable value plus the four tax amounts. Later steps read
' back cells that earlier SetRowValue calls wrote, so the order matters: taxable value first, then
' taxes, then total. One handler takes a total and a quantity; the other takes a bill amount and a
' rate and fixes quantity at 1.
Imports DevExpress.XtraRichEdit
Imports DevExpress.Office.Utils
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports Bunifu
Imports BunifuAnimatorNS
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub WindowsUIButtonPanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Empty or "0" in either box, or a quantity of zero in any form, is refused, which
            ' keeps the quantity from dividing by zero in the per-unit discount below.
            If TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "" And TextEdit8.Text.Trim <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.Trim) <> 0 Then
                ' The gross value is quantity times the row's existing "1/Rate", for example 2 ×
                ' 600 = 1200. It is taken before any cell is changed.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                ' This total is provisional. The same cell is overwritten near the end with
                ' taxable value plus tax amounts.
                SetRowValue(GridView1, Me.colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                SetRowValue(GridView1, Me.colQuantity, TextEdit9.Text.ToString)

                Dim taxableValue As Double = 0

                ' Strips the combined tax percentage out of the entered total. For example, 1180
                ' with CGST 9 and SGST 9 gives 1180 / 1.18 = 1000.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100), 2)
                SetRowValue(GridView1, Me.colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                ' The per-unit discount is the gap between gross and taxable value spread over the
                ' quantity: (1200 − 1000) / 2 = 100.
                SetRowValue(GridView1, Me.col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString), 2))
                ' Reads "Quantity" and "1/Discount" back from the row rather than using local
                ' values, so it depends on the two SetRowValue calls above having written the
                ' focused row. 2 × 100 = 200.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                Try
                    ' Each tax amount is taxable value × rate / 100, for example 1000 × 9 / 100 =
                    ' 90. A zero rate leaves its amount cell unwritten.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    ' A failure in one tax step only clears the inputs. The remaining steps still
                    ' run against the row.
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                Try
                    ' Adds up the row's stored amounts: 1000 + 90 + 90 + 0 + 0 = 1180. This
                    ' replaces the provisional total written earlier.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, Me.colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try

                ' Commits the edited cells of the focused row before the panel closes.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True) 'True makes transition animated.
            Else
                ' The panel stays open here, so the user can correct the entries.
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Any other failure clears the inputs, shows a message and closes the panel.
            MessageBox.Show("Please Enter valid values.")
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True) 'True makes transition animated.
        End Try
    End Sub

    ''' <summary>
    ''' txtBillAmt is a tax-inclusive bill amount and txtRate a per-unit rate. Unlike the other
    ''' handler, failures here are logged rather than shown.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            Dim parsedValue As Double
            ' TryParse checks that both boxes are numeric before any cell is touched. parsedValue
            ' only serves as the out target, and its parsed values are never used.
            If (txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "") AndAlso Double.TryParse(txtBillAmt.Text, parsedValue) AndAlso Double.TryParse(txtRate.Text, parsedValue) Then

                ' CDbl of an empty cell gives 0, so a row with no quantity also skips the whole
                ' update. The boxes are still cleared and the panel closed below, without any
                ' message.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    ' Quantity is forced to 1, which makes the per-unit and total discount the
                    ' same value further down.
                    SetRowValue(GridView1, Me.colQuantity, "1")

                    SetRowValue(GridView1, Me.colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))

                    Dim taxableValue As Double = 0

                    ' Unlike the other handler, the quotient is not rounded. It is stored as text
                    ' with two decimals, and later steps read that stored text.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                    SetRowValue(GridView1, Me.colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))


                    ' The rate must be written before the discount line, which reads "1/Rate" back
                    ' from the row.
                    SetRowValue(GridView1, Me.col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' The discount is the rate minus the stored taxable value. For example, a rate
                    ' of 1100 and a bill of 1180 at 18% give 1100 − 1000 = 100.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, Me.col1discount, totalDiscount)

                    ' With quantity fixed at 1, the total discount equals the per-unit discount.
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    Try
                        ' This check rounds IGST, while the checks below compare the raw CDbl
                        ' value. For a rate below 0.005, the two can disagree.
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' Same formula as the IGST step: stored taxable value × CGST / 100,
                        ' written only when the rate is nonzero.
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
                        ' Rebuilds the total from the stored cells and overwrites the bill amount
                        ' written at the start. It returns the bill amount only when the tax
                        ' amounts add back exactly after rounding.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, Me.colTotalAmt_, totalAmount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the focused row. The clearing and hiding that follow repeat
                    ' unconditionally after the If block.
                    GridView1.UpdateCurrentRow()
                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True) 'True makes transition animated.
                End If
                ' Reached whether or not the quantity check passed, so the flyout always closes
                ' once the inputs parse.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True) 'True makes transition animated.

            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Appends to Setting\log.txt under the startup folder: the handler name, the exception
            ' message, and the stack trace from its last "c" onward. No message is shown to the
            ' user.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice1  WindowsUIButtonPanel2.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
