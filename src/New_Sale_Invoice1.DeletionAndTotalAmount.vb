' Handles two sale-invoice jobs: posting a credit to the business balance ledger when an invoice
' is deleted, and recalculating the focused grid line from a typed tax-inclusive amount. Both
' button handlers work backwards from that amount. They remove the combined CESS, IGST, SGST and
' CGST percentage to get the taxable value, derive a unit rate or per-unit discount from it,
' recompute each tax amount, and write the summed total back over the typed figure. Every cell
' write goes through SetRowValue on GridView1's focused row, and UpdateCurrentRow commits the line
' at the end.
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Writes nothing unless the party in TextEdit2 already has at least one ledger row for this
    ''' company. The newest row, picked by the highest id, supplies the balance that the new credit
    ''' is added to. Val returns 0 for text it cannot read as a number.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim DB As New DataClasses1DataContext
        Dim lastEntry = (From i In DB.Business_Balance_Ledgers Where i.Identy = (Val(TextEdit2.EditValue)) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If (lastEntry IsNot Nothing) Then

            Dim ledgerEntry As New Business_Balance_Ledger()
            ledgerEntry.Date = DateEdit1.DateTime
            ledgerEntry.Type = "Sale Invoice Deleted"
            ' GetTotal is called separately for the note, the credit and the closing balance, so
            ' all three use the figure it returns for colTotalAmt_ at the moment of each call.
            ledgerEntry.Note = GetTotal(colTotalAmt_).ToString() & " Credit added via deleted invoice"
            ledgerEntry.Credit = GetTotal(colTotalAmt_)
            ledgerEntry.Doc_No = TextEdit1.Text
            ledgerEntry.Company_Code = _CompanyCode
            ledgerEntry.Identy = Val(TextEdit2.EditValue)

            ' Running balance, for example: a previous closing of 500 plus an invoice total of 118
            ' gives 618.
            ledgerEntry.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + GetTotal(colTotalAmt_)
            DB.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            ' Only the one new row is inserted; earlier ledger rows are not changed.
            DB.SubmitChanges()

        End If

    End Sub


    ''' <summary>
    ''' TextEdit7 holds a new tax-inclusive total for the focused line. Quantity and "1/Discount"
    ''' are kept, and the unit rate is recomputed from them.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString().Trim() <> "" Then
            Dim gross As Double
            If Not Double.TryParse(TextEdit7.Text.ToString(), gross) Then
                MessageBox.Show("Please Enter a valid value.")
                Return
            End If
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            ' A zero quantity skips the whole recalculation, because the unit rate divides by it.
            ' The box keeps its text and no message is shown.
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                Dim newrow As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                ' The typed amount is written first. The recomputed sum replaces it later, but if
                ' that final step throws, the typed figure stays.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString()), 2))

                Dim tv As Double = 0.0
                Dim unitRate As Double = 0.0
                ' Taxable value is gross divided by one plus the summed rates. For example, 118
                ' with CGST 9, SGST 9, IGST 0 and CESS 0 gives 118 / 1.18 = 100. It is not rounded
                ' here.
                tv = Convert.ToDouble(TextEdit7.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                ' Unit rate is the per-unit discount times quantity, plus taxable value, divided
                ' by quantity. For example, discount 2, quantity 5 and taxable value 100 give (10
                ' + 100) / 5 = 22.
                unitRate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + tv) / (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(tv).ToString("F"))
                SetRowValue(GridView1, col1rate, unitRate.ToString())


                Dim totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount"))), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldiscount)
                Try
                    ' Each tax amount is computed in its own Try block. A failure clears the input
                    ' box but the remaining steps still run. A rate of zero leaves that amount
                    ' cell as it was.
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
                    ' The total is recomputed from the stored cells. For example, 100 + 9 + 9 + 0
                    ' + 0 = 118, which matches the typed gross when the rounding agrees.
                    Dim total As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ' Commits the edited cells of the focused row before the input box is cleared.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""

            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
    ''' <summary>
    ''' TextEdit8 holds the tax-inclusive total and TextEdit9 the quantity. "1/Rate" is kept, and
    ''' the per-unit discount is derived so that the line reaches the typed total.
    ''' </summary>
    Private Sub WindowsUIButtonPanel4_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel4.Click
        Try
            ' Blank boxes, the literal text "0" and a quantity that parses to zero are refused.
            Dim qtyValue As Double
            If TextEdit8.Text.Trim() <> "" And TextEdit9.Text.Trim() <> "" And TextEdit8.Text.Trim <> "0" And TextEdit9.Text.Trim() <> "0" And Not (Double.TryParse(TextEdit9.Text.Trim(), qtyValue) AndAlso qtyValue = 0) Then
                ' Gross value before discount is quantity times the unit rate. For example, 5 × 25
                ' = 125.
                Dim grossValue As Double = Math.Round(Convert.ToDouble(TextEdit9.Text.ToString()) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")), 2)

                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()), 2))
                SetRowValue(GridView1, colQuantity, TextEdit9.Text.ToString())

                Dim tv As Double = 0.0
                ' Unlike the other handler, the taxable value is rounded to two places here before
                ' it feeds the discount. For example, 118 at 18% gives 100.
                tv = Math.Round(Convert.ToDouble(TextEdit8.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)), 2)
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(tv).ToString("F"))

                ' The discount per unit spreads the gap between gross and taxable value over the
                ' quantity. For example, (125 − 100) / 5 = 5.
                SetRowValue(GridView1, col1discount, Math.Round((grossValue - tv) / Convert.ToDouble(TextEdit9.Text.ToString()), 2))


                ' Reads back the quantity and discount just written. For example, 5 × 5 gives a
                ' total discount of 25.
                Dim totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldiscount)
                ' As in the other handler, each tax block fails on its own: it clears both boxes
                ' and moves on, and a zero rate leaves that amount cell untouched.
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
                    ' Recomputed total. With a taxable value of 100 and CGST and SGST of 9 each,
                    ' it comes to 118, replacing the typed amount written earlier.
                    Dim total As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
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
            ' Any failure outside the inner Try blocks, such as unreadable quantity text, discards
            ' the focused row's uncommitted edits and shows the exception message.
            GridView1.CancelUpdateCurrentRow()
            TextEdit8.Text = ""
            TextEdit9.Text = ""
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
