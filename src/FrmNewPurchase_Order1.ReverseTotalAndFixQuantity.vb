' Lets the user rework the focused purchase-order grid row from a tax-inclusive total typed into a
' beak flyout. One button works backwards from the total. It keeps the row's quantity and per-unit
' discount, and recomputes the per-unit rate. The other button takes both a total and a quantity.
' It keeps the per-unit rate and recomputes the per-unit discount instead. Both then rebuild the
' taxable value, each tax amount and the total discount from the row's tax percentages, write them
' through SetRowValue and commit the row; the flyout is opened by the total-amount cell button and
' closed after a full pass.
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

#Region "     Event Management            "

Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Opens the shared flyout at the mouse pointer, anchored by its beak, so the entry fields
    ''' appear beside the clicked cell button.
    ''' </summary>
    Private Sub RepbtnTotalAmt_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepbtnTotalAmt.ButtonClick
        Try
            Dim P As Point = System.Windows.Forms.Cursor.Position
            FlyoutPanel1.ShowBeakForm(P)
        Catch ex As Exception
            ' A failure is only appended to the log file in the Setting folder beside the
            ' executable; the user sees nothing.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1  RepbtnTotalAmt.ButtonClick" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Reverse calculation from a gross total held in TextEdit7, with the row's per-unit discount
    ''' kept fixed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        Try



            ' Blank input shows a prompt and leaves the flyout open with nothing changed.
            If TextEdit7.Text.ToString.Trim <> "" Then
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Me.GridControl1.FocusedView

                Dim row As DataRowView = DirectCast(view.GetRow(view.FocusedRowHandle), DataRowView)

                ' With a zero quantity the whole block is skipped silently, because the per-unit
                ' rate below divides by quantity; the flyout stays open and keeps its text.
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    Dim newRowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                    Dim Taxable_Vaues As Double = 0
                    Dim Rate As Double = 0
                    ' Strips the combined tax percentage off the total. Example: total 1180 with
                    ' CGST 9 and SGST 9 (IGST and CESS 0) gives 1180 / (1 + 18/100) = 1000.
                    Taxable_Vaues = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    SetRowValue(GridView1, Me.colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                    ' Per-unit rate is the per-unit discount plus the taxable value per unit, so
                    ' the discount is added back before dividing. Example: quantity 10, 1/Discount
                    ' 5, taxable 1000 gives (5 × 10 + 1000) / 10 = 105.
                    Rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + Taxable_Vaues) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(Taxable_Vaues).ToString("F"))
                    SetRowValue(GridView1, col1rate, Rate.ToString())

                    ' Reads quantity and per-unit discount from the row; with the example, 10 × 5
                    ' = 50.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                    SetRowValue(GridView1, Me.colTotalDiscount, totalDiscount)
                    ' Each tax amount reads Taxable Values back from the row, so it must come
                    ' after that cell is written. A tax whose percentage is zero is not written
                    ' and keeps whatever amount the cell already holds. An error in one step
                    ' clears the input, but the remaining steps still run.
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, Me.colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception

                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, Me.colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception

                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, Me.colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception

                        TextEdit7.Text = ""

                    End Try
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                            SetRowValue(GridView1, Me.colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception

                        TextEdit7.Text = ""

                    End Try

                    Try

                        ' Rebuilds the total from the rounded parts and replaces the typed value;
                        ' the example gives 1000 + 90 + 90 + 0 + 0 = 1180, though rounding each
                        ' tax amount can shift it by a small amount.
                        Dim TotalAmmounts As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                        SetRowValue(GridView1, Me.colTotalAmt_, TotalAmmounts)

                    Catch ex As Exception

                        TextEdit7.Text = ""

                    End Try
                    ' Commits the edited cells of the focused row before the input is cleared and
                    ' the flyout closed.
                    GridView1.UpdateCurrentRow()
                    TextEdit7.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1  WindowsUIButtonPanel3.Click" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reverse calculation from a gross total (TextEdit8) and a new quantity (TextEdit9); the row's
    ''' per-unit rate is kept and the per-unit discount absorbs the difference.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try

            If (TextEdit8.Text.Trim <> "" And TextEdit9.Text.Trim <> "") And (TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim <> "0") Then
                ' Gross value before discount, from the new quantity and the stored 1/Rate.
                ' Example: quantity 10 at rate 105 gives 1050.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                Dim Taxable_Vaues As Double = 0
                ' Unlike the other button, the taxable value is rounded to two places before
                ' anything uses it; 1180 at a combined 18% gives 1000.
                Taxable_Vaues = Math.Round((Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))), 2)
                SetRowValue(GridView1, Me.colQuantity, TextEdit9.Text.ToString)
                SetRowValue(GridView1, Me.colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString), 2))
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(Taxable_Vaues).ToString("F"))
                ' Per-unit discount is whatever separates gross from taxable: (1050 − 1000) / 10 =
                ' 5. A total above gross plus tax makes it negative.
                SetRowValue(GridView1, Me.col1discount, Math.Round(((grossValue - Taxable_Vaues) / Convert.ToDouble(TextEdit9.Text.ToString)), 2))

                ' Quantity and 1/Discount are read back from the row, so this depends on both
                ' having been written just above; the example gives 10 × 5 = 50.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, Me.colTotalDiscount, totalDiscount)
                ' As in the other handler, each tax step is guarded on its own. A failure clears
                ' both inputs, yet the later steps and the final commit still run.
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, Me.colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception

                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, Me.colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If
                Catch ex As Exception

                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
                        SetRowValue(GridView1, Me.colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If
                Catch ex As Exception

                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try
                Try
                    If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)) <> 0 Then
                        SetRowValue(GridView1, Me.colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If
                Catch ex As Exception

                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try

                Try

                    ' The same rebuild as the other button: the stored total becomes the sum of
                    ' rounded parts, not the typed figure.
                    Dim TotalAmmounts As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)

                    SetRowValue(GridView1, Me.colTotalAmt_, TotalAmmounts)

                Catch ex As Exception

                    TextEdit8.Text = ""
                    TextEdit9.Text = ""

                End Try

                ' Commit, clear both inputs and close the flyout, reached only when no error
                ' escaped to the outer handler.
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
                FlyoutPanel1.HideBeakForm(True)

            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            ' Any error that escapes clears both inputs, closes the flyout and shows only the
            ' message; unlike the other handlers, nothing is logged.
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            FlyoutPanel1.HideBeakForm(True)
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class


#End Region
