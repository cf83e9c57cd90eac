' Event handlers for a delivery challan form whose grid holds one line per item with its quantity,
' rates, discount, tax percentages and amounts. Small handlers copy an address and pin or show
' grid columns. The two button-panel handlers work backwards from a tax-inclusive total the user
' types and rewrite the focused row. The first keeps the quantity and per-unit discount and
' derives the unit rate; the second keeps the unit rate and derives the per-unit discount. Both
' then write the taxable value, recompute each tax amount from the row, sum them into the total,
' commit the row and clear the input boxes.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Configuration
Imports DevExpress.Docs
Imports DevExpress.XtraPrinting
Imports Workstation.ServiceModel.Ua
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only the editor's Glyph button reacts; other button kinds on the same editor fall through
    ''' and change nothing. The text of TextEdit4 overwrites TextEdit3, and the alert confirms the
    ''' copy.
    ''' </summary>
    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub BarEditItem1_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
    Sub deletingoperatin(totalamount As Double)

    End Sub

    ''' <summary>
    ''' Focus goes to TextEdit2, and validation runs at once so empty required fields are flagged as
    ''' soon as the form appears. OldValue keeps what GetTotal returns for the total amount column
    ''' at that moment.
    ''' </summary>
    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        DxValidationProvider1.Validate()

        OldValue = GetTotal(colTotalAmt_)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BarEditItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' A column fixed to the left stays in view while the rest of the grid scrolls sideways;
    ''' unchecking returns it to normal scrolling.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If

    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' When the columns are shown they are placed at visible positions 4 and 5. When hidden, they
    ''' are only made invisible.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If

    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell


    End Sub

    ''' <summary>
    ''' Takes a tax-inclusive total from TextEdit7 and keeps the row's quantity and per-unit
    ''' discount. From these it works out the taxable value, the unit rate before discount and the
    ''' tax amounts. The TryParse only checks the text, because the steps below convert TextEdit7
    ''' again rather than using enteredTotal.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If (TextEdit7.Text.ToString.Trim = "") Then
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
        Dim enteredTotal As Double
        If Not Double.TryParse(TextEdit7.Text.ToString, enteredTotal) Then
            MessageBox.Show("Please enter a valid number.")
            Exit Sub
        End If
        Dim view As GridView = GridControl1.FocusedView
        Dim drv As DataRowView = view.GetRow(view.FocusedRowHandle)
        ' A zero quantity stops here, before the division by quantity below.
        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) = 0 Then
            Exit Sub
        End If
        Dim newRowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
        ' The typed total goes into the row first, rounded to two decimals, but the step near the
        ' end replaces it with the sum of the parts.
        SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))
        Dim taxableValue As Double = 0
        Dim unitRate As Double = 0
        ' The entered total includes tax, so it is divided by dratenex the sum of all four rates
        ' to get the taxable value. For example, 118 with CGST 9 and SGST 9 gives 118 / 1.18 =
        ' 100. Unlike the quantity-and-total path, this value is not rounded until it is stored.
        taxableValue = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
        ' The unit rate before discount is the per-unit discount plus the taxable value per unit.
        ' For example, a discount of 5, quantity 2 and taxable value 100 give (5 × 2 + 100) / 2 =
        ' 55.
        unitRate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
        ' The taxable value is stored as a fixed-point string. The tax steps below read this
        ' column back from the row, so it has to be written before them.
        SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
        SetRowValue(GridView1, col1rate, unitRate.ToString())
        ' Total discount is quantity times per-unit discount, so 2 × 5 gives 10.
        Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
        SetRowValue(GridView1, colTotalDiscount, totalDiscount)
        ' Each tax has its own Try so that if one calculation throws, the input box is cleared and
        ' the remaining taxes are still computed. Each amount is the stored taxable value times
        ' its percentage, so 100 at CGST 9 gives 9.
        Try

            ' A tax whose rate rounds to zero is skipped, so its amount column keeps whatever
            ' value it already held.
            If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))

            End If

        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try

            If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
            End If

        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try

            If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
            End If

        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try

            If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit7.Text = ""
        End Try
        Try

            ' The final total is the taxable value plus all four tax amounts, rounded. With 100 +
            ' 9 + 9 it gives back 118, but rounding of the parts can make it differ from the typed
            ' total by a few hundredths.
            Dim TotalFinal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
            SetRowValue(GridView1, colTotalAmt_, TotalFinal)

        Catch ex As Exception
            TextEdit7.Text = ""
        End Try

        ' Commits the values set on the focused row to the grid's data source before the input box
        ' is cleared.
        GridView1.UpdateCurrentRow()


        TextEdit7.Text = ""
    End Sub

    ''' <summary>
    ''' Takes a tax-inclusive total from TextEdit8 and a quantity from TextEdit9, and keeps the
    ''' row's unit rate. It sets the quantity and derives the per-unit discount that makes the row
    ''' reach that total. Unlike the handler above, the taxable value is rounded as soon as it is
    ''' computed.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Both boxes must be filled. The amount is rejected as zero only for the exact text "0",
            ' while any quantity equal to zero is rejected, which guards the division by quantity below.
            If (TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim() <> "0" And TextEdit9.Text.Trim() <> "0" AndAlso Convert.ToDouble(TextEdit9.Text.ToString()) <> 0) Then

                ' Gross value is quantity times unit rate before discount. For example, 2 at 60
                ' gives 120.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)
                ' The quantity is written to the row here because the total discount step further
                ' down reads Quantity back from the row, not from the text box.
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                Dim taxableValue As Double = 0
                ' The typed total is divided by one plus the sum of the four tax percentages, so
                ' 118 with 18% in total gives 100.
                taxableValue = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)

                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                ' The per-unit discount is the gap between gross and taxable value spread over the
                ' quantity, so (120 − 100) / 2 = 10. The quantity was checked as non-zero before
                ' this division.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - taxableValue) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))

                ' This reads back the quantity and the discount just stored, giving 2 × 10 = 20 in
                ' the example.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                ' As in the handler above, a failure in any single tax step clears both boxes but
                ' lets the later steps run.
                Try

                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))

                    End If

                Catch ex As Exception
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

                    ' Sum of taxable value and the four tax amounts, replacing the typed total
                    ' written earlier in this handler.
                    Dim TotalFinal As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, TotalFinal)

                Catch ex As Exception
                    TextEdit8.Text = ""
                    TextEdit9.Text = ""
                End Try
                GridView1.UpdateCurrentRow()
                TextEdit8.Text = ""
                TextEdit9.Text = ""
            Else
                MessageBox.Show("Please Enter some value or Zero not allow.")
            End If
        Catch ex As Exception
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Delivery Challan WindowsUIButtonPanel4.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
