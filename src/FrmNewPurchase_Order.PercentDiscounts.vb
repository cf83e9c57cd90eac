Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Frames
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraExport
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports System.Configuration
Imports System.Math

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' This handler applies the percentage in TextEdit13 to the focused row. It recalculates the
    ''' discount, the taxable value, the tax amounts and the line total.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        Try
            If (TextEdit13.Text.ToString.Trim <> "") Then
                ' The branch is chosen by the literal field name, which must match the grid
                ' column's FieldName. For any other focused column, no discount is changed, but
                ' the taxes and the total are still recalculated from the existing taxable value.
                If (GridView1.FocusedColumn.FieldName = "1/Discount") Then
                    'When [1/Discount] Column is Focused and enter 5 in Textbox then [Total Discount] Will be Calculate
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) = 0 Then

                    Else
                        ' This is the per-unit discount as a percentage of the unit rate. For
                        ' example, a rate of 200 at 5 percent gives 10.00.
                        Dim Discount As Double = 0
                        ' calculate rate into discount
                        Discount = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString)) / 100), 2)
                        SetRowValue(GridView1, col1discount, Discount.ToString)
                        ' This is quantity × rate − per-unit discount × quantity. For example, 3 ×
                        ' 200 − 3 × 10.00 = 570.00.
                        Dim TaxableValue As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate))) - (Discount * Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableValue)
                        ' This reads the per-unit discount back from the row, so it must come
                        ' after the SetRowValue above. With quantity 3 and a discount of 10.00,
                        ' the total discount is 30.00.
                        Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)
                    End If
                ElseIf (GridView1.FocusedColumn.FieldName = "Total Discount") Then
                    ' As in the 1/Discount branch, only a quantity of exactly zero is skipped.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) = 0 Then

                    Else
                        Dim Discount As Double = 0
                        ' calculate rate into discount
                        Discount = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString)) / 100), 2)
                        SetRowValue(GridView1, colTotalDiscount, Discount.ToString)
                        Dim TaxableValue As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) - Discount, 2)
                        SetRowValue(GridView1, colTaxableValues, TaxableValue)

                        ' The zero-quantity check above keeps this division from being by zero.
                        ' A fractional quantity such as 0.3 passes the check and divides by 0.3.
                        Dim One_DiscountTotal As Double = Math.Round(Discount / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, One_DiscountTotal)
                    End If

                End If
                ' Each tax sits in its own Try, so a value that fails to convert only skips that
                ' one tax. A zero rate leaves whatever amount is already in the column untouched.
                Try

                    'For IGST Write the formula
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        ' The tax amount is the taxable value × rate / 100, rounded to 2 places.
                        ' For example, 570 at 18 percent gives 102.60.
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If TextBox Is Empty
                    TextEdit13.Text = ""
                End Try
                Try
                    'For CGST Write the Formula Here
                    ' Here Must Be Condition For CGST and SGST Because CGST SGST Have value in %
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If TextBox Is Empty
                    TextEdit13.Text = ""
                End Try
                ' SGST is read by the field name "SGST" rather than through colSGST, so that name
                ' must stay in step with the column.
                Try


                    'For SGST Write the Formula Here
                    'Setrowvalue pass the text in focused rows
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If TextBox Is Empty
                    TextEdit13.Text = ""
                End Try
                Try


                    'For CESS Write the Formula Here
                    'Setrowvalue pass the text in focused rows
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If TextBox Is Empty
                    TextEdit13.Text = ""
                End Try
                ' This must run after all four tax steps, because it reads their amount columns.
                ' For example, 570 + 51.30 + 51.30 + 0 + 0 = 672.60.
                Try

                    ' Total Amt Will be Calculate after Dicount Given to 
                    Dim TotalAmt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)

                    SetRowValue(GridView1, colTotalAmt_, TotalAmt)


                Catch ex As Exception
                    'If TextBox Is Empty
                    TextEdit13.Text = ""
                End Try

                ' The input is cleared and the flyout closed only when no exception reached the
                ' outer Catch. That Catch reports the error, so after a failure the flyout stays
                ' open.
                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                ' This is reached for empty or whitespace-only input, and nothing in the row
                ' changes.
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This handler back-calculates the discount and the unit rate from the percentage in
    ''' TextEdit14, keeping the current taxable value as the input.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
            If (TextEdit14.Text.ToString.Trim <> "") Then
                If (GridView1.FocusedColumn.FieldName = "1/Discount") Then
                    'Calculation For Discount  When user Enter Any Value in TextBox From textearif[1/Discount] Column is Focused
                    'Here Discount Will be Calculate
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) = 0 Then

                    Else

                        Dim baseValue As Double = 0
                        ' The entered percentage is taken as already included in the taxable
                        ' value, so this divides it back out. For example, a taxable value of 590
                        ' at 18 gives 590 / 1.18 = 500.00, and the 90 difference is treated as the
                        ' discount.
                        baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1.0 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100))), 2)
                        SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - (baseValue)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                        'Here Set the value in Discount From Taxablevalue

                        'Here Total Discount Will be Calculate
                        'Here Set the Value of Total Disct

                        Dim TotalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                        Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - (baseValue)) + (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)))) / Convert.ToDouble(GetRowValue(GridView1, (colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                    End If
                ElseIf (GridView1.FocusedColumn.FieldName = "Total Discount") Then
                    'Calculation For Discount When User Enter Any Value In TextEdit2 and from Column [Total Discount]
                    'Here For Calculate Total Discount 
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) = 0 Then

                    Else
                        Dim baseValue As Double = 0
                        baseValue = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1.0 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100))), 2)
                        ' The total discount is the taxable value minus the divided-out base. For
                        ' example, 590 − 500.00 = 90.00. The per-unit value below is this figure
                        ' divided by the quantity.
                        SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - (baseValue)).ToString)
                        Dim One_DiscountTotal As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, One_DiscountTotal)
                        ' The rate is rebuilt as (taxable value + total discount) / quantity. For
                        ' example, (590 + 90) / 2 = 340.00.
                        Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + (Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, unitRate)
                    End If

                End If
                ' This handler never writes colTaxableValues, so the taxes below are charged on
                ' the taxable value the row already held, not on the back-calculated base.
                Try

                    'For IGST Write the formula
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If the Textbox Is Empty
                    TextEdit14.Text = ""

                End Try
                Try
                    'For CGST Write the Formula Here
                    'Setrowvalue pass the text in focused rows
                    If (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If the Textbox Is Empty
                    TextEdit14.Text = ""
                End Try
                Try


                    'For SGST Write the Formula Here
                    'Setrowvalue pass the text in focused rows
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If the Textbox Is Empty
                    TextEdit14.Text = ""

                End Try
                Try


                    'For CESS Write the Formula Here
                    'Setrowvalue pass the text in focused rows
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)))
                    End If

                Catch ex As Exception
                    'If the Textbox Is Empty
                    TextEdit14.Text = ""

                End Try
                Try

                    ' Total Amt Will be Calculate after Dicount Given to 
                    Dim TotalAmt As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)

                    SetRowValue(GridView1, colTotalAmt_, TotalAmt)

                Catch ex As Exception
                    'If Textbox Is Empty
                    TextEdit14.Text = ""
                End Try

                TextEdit14.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            ' The flyout opens at the current cursor position rather than next to the grid cell.
            FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
        Catch ex As Exception
            ' Failures are appended to log.txt in the Setting folder under the application startup
            ' path.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "NewPurchase_Order RepbtnTotalAmt.ButtonClick" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
