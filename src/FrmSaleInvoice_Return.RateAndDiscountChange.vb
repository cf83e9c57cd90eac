' Applies a manually entered bill amount, rate or discount percentage to the focused line of the
' sale return grid and recalculates that line's taxable value, tax amounts and total. The
' bill-amount, rate and discount boxes fill each other in when focus leaves them. The rate button
' then turns them into a one-unit line. The discount button applies a percentage to the discount
' column that has focus. Both buttons follow the same order: set the discount and taxable value,
' then the tax amounts from the taxable value, then the total from those. Each clears its inputs
' and closes its flyout panel when it finishes.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System
Imports System.Data.SqlClient
Imports System.Math
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Rate Change Buttons"

    ''' <summary>
    ''' Rewrites the focused row so that its price after tax equals the entered bill amount and its
    ''' pre-discount rate equals the entered rate. Both buttons' later steps read the row cells
    ''' written by the earlier steps, so the order of steps matters.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel2.Click

        Try


            ' Both boxes must hold text. The discount box is not read here, because the discount
            ' is worked out from the rate and the bill amount.
            If txtBillAmt.Text.ToString().Trim() <> "" And txtRate.Text.ToString().Trim() <> "" Then
                ' A row with quantity zero is left unchanged. The inputs are still cleared and the
                ' flyout is still closed after this block.
                If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then

                    'Set Quantity to 1


                    Dim enteredRate As Double = Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2)
                    ' The total is set to the bill amount only for now. It is overwritten later by
                    ' the sum of the taxable value and the tax amounts. Quantity is forced to 1,
                    ' so the per-unit and total discounts below are equal.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    SetRowValue(GridView1, colQuantity, "1")


                    Dim taxableValue As Double = 0
                    ' The bill amount includes all four taxes, so dividing by dratenex the summed
                    ' rates gives the pre-tax value. For example, 118 with CGST 9, SGST 9, IGST 0
                    ' and CESS 0 gives 118 / 1.18 = 100.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' The taxable value is stored as a two-decimal string, and the lines below
                    ' convert it back to a number.
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))

                    SetRowValue(GridView1, col1rate, enteredRate)

                    Dim dis As Double
                    ' The discount is read back from the row cells, not from local variables. For
                    ' example, a rate of 120 and a taxable value of 100.00 give 20.00, which is
                    ' written to both the per-unit and the total discount.
                    dis = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, dis)
                    SetRowValue(GridView1, colTotalDiscount, dis)


                    ' =========== Value Addition


                    Try
                        ' A tax amount is recomputed only when its rate is nonzero, and a
                        ' zero-rate column keeps the amount it already held. If a block fails, the
                        ' input boxes are cleared and the next block still runs.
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

                    'Total Amount ======

                    Try
                        ' With a taxable value of 100, CGST 9% and SGST 9%, this gives 100 + 9 + 9
                        ' + 0 + 0 = 118. That matches the bill amount up to rounding.
                        Dim totalAmount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, totalAmount)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    ' Commits the pending cell edits of the focused row before the inputs are
                    ' cleared.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""

                    FlyoutPanel1.HideBeakForm(True)

                End If
                ' This also runs when the quantity was zero, so the flyout closes even though
                ' nothing was applied.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Any other failure shows this message. It also appends the exception details to
            ' log.txt in the Setting folder under the application's start-up directory.
            MessageBox.Show("Please enter valid numeric values.")
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "SaleInvoice Return  WindowsUIButtonPanel2.Click " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Keeps rate = bill amount + discount when the rate box loses focus. A rate of 120 with a bill
    ''' amount of 100 sets the discount to 20.00. If the bill amount is empty but a discount is
    ''' given, the bill amount is derived as rate minus discount instead. Only FormatException is
    ''' handled here.
    ''' </summary>
    Private Sub txtRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRate.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtRate.Text.ToString().Trim() <> "" Then


                    txtDis.Text = (Convert.ToDouble(txtRate.Text()) - Convert.ToDouble(txtBillAmt.Text())).ToString("F")
                End If
            ElseIf txtDis.Text.ToString().Trim() <> "" AndAlso txtRate.Text.ToString().Trim() <> "" Then

                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text()) - Convert.ToDouble(txtDis.Text())).ToString("F")
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same rule from the discount side. A bill amount of 100 with a discount of 20
    ''' sets the rate to 120.00. Without a bill amount, the bill amount is filled as rate minus
    ''' discount.
    ''' </summary>
    Private Sub txtDis_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDis.Leave
        Try
            If txtBillAmt.Text.ToString().Trim() <> "" Then
                If txtDis.Text.ToString().Trim() <> "" Then


                    txtRate.Text = (Convert.ToDouble(txtBillAmt.Text()) + Convert.ToDouble(txtDis.Text())).ToString("F")
                End If
            ElseIf txtDis.Text.ToString().Trim() <> "" AndAlso txtRate.Text.ToString().Trim() <> "" Then

                txtBillAmt.Text = (Convert.ToDouble(txtRate.Text()) - Convert.ToDouble(txtDis.Text())).ToString("F")
            End If
        Catch ex As FormatException
            MessageBox.Show("Please Enter a numeric value.")
        End Try
    End Sub
#End Region

#Region "Discount Change "

    ''' <summary>
    ''' Applies the percentage typed in TextEdit13 to the focused row's discount, then recomputes
    ''' the taxable value, tax amounts and total. Which discount column has focus decides whether
    ''' the percentage is taken per unit or over the whole line.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel5.Click
        If TextEdit13.Text.ToString().Trim() <> "" Then
            ' If another column has focus, or the quantity is zero, no discount changes. The tax
            ' amounts and the total are still recalculated from the row's current values.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim DisCount1 As Double = 0
                    ' The percentage is applied to the unit rate. A rate of 150 at 5% with
                    ' quantity 4 gives a per-unit discount of 7.50, a taxable value of 600 − 30 =
                    ' 570, and a total discount of 30.
                    DisCount1 = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, col1discount, DisCount1.ToString)
                    Dim TaxableAmt As Double = 0
                    TaxableAmt = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (DisCount1 * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt)

                    Dim Total_Discount As Double = 0
                    ' The total discount uses the per-unit discount after rounding. A rate of
                    ' 33.33 at 10% gives 3.33 per unit, so quantity 3 totals 9.99. The Total
                    ' Discount branch would give 10.00 for the same inputs.
                    Total_Discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)

                    SetRowValue(GridView1, colTotalDiscount, Total_Discount)

                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then


                    Dim TotalDisCount As Double = 0
                    ' The percentage is taken of rate times quantity. With rate 200, 10% and
                    ' quantity 3, the total discount is 60, the taxable value is 540, and the
                    ' per-unit discount is 20.
                    TotalDisCount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                    SetRowValue(GridView1, colTotalDiscount, TotalDisCount.ToString)

                    Dim TaxableAmt As Double = 0

                    TaxableAmt = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - TotalDisCount, 2)
                    SetRowValue(GridView1, colTaxableValues, TaxableAmt)

                    Dim unit_Discount1 As Double = 0

                    ' The per-unit figure is rounded after dividing, so a total discount of 10
                    ' over quantity 3 stores 3.33.
                    unit_Discount1 = Math.Round(TotalDisCount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unit_Discount1)
                End If

            End If

            ' These blocks run whichever column had focus. A zero rate leaves its amount as it is.
            ' If a block fails, the percentage box is cleared and the next block still runs.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then

                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))

                End If
            Catch ex As Exception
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
            'Total Amount ======

            Try
                ' The line total is rebuilt from the taxable value and all four tax amounts as
                ' they are now stored in the row.
                Dim totalAmount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit13.Text = ""
            End Try
            ' The percentage box is cleared and the flyout closed whether or not a discount was
            ' applied.
            TextEdit13.Text = ""
            FlyoutPanel3.HideBeakForm(True)

        Else
            ' With an empty percentage box the row is not touched and the flyout stays open.
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

#End Region
End Class
