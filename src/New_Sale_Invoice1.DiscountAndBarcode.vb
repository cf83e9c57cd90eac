Imports System.ComponentModel
Imports System.Data.SqlClient
Imports JalteNix.ClsConnectionExecuteScalar
Imports DevExpress.XtraEditors

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''''''''''''''''''''''barcode discount click event

#Region "1/Discount Apply button click"
    ''' <summary>
    ''' Reads TextEdit14 as a percentage and turns it into a discount on the focused row. The
    ''' focused grid column decides which discount field the value fills. If neither discount column
    ''' is focused, only the tax amounts and the row total are recomputed. The box is cleared at the
    ''' end in every case except an empty entry.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        ' An empty entry stops here, so no row value is touched and the box keeps its state.
        If TextEdit14.Text.ToString.Trim = "" Then
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If

        ' The focused column's FieldName picks the branch, so the user must be on the discount
        ' cell they mean to set before pressing the button.
        If GridView1.FocusedColumn.FieldName = "1/Discount" Then
            ' A zero quantity skips the discount maths, which divides by quantity. The tax and
            ' total steps below still run.
            If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                Dim baseValue As Double = 0
                ' The current taxable value is treated as a price that already includes the
                ' entered percent. Taxable 118 and 18 give a base of 118 / 1.18 = 100, so the
                ' discount is 18.
                baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                ' The unit discount is the gap between taxable value and base, spread over the
                ' quantity. A gap of 18 with quantity 2 gives 9 per unit.
                SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                ' The total is read back from the unit discount just stored, so the order of these
                ' two steps matters. Quantity 2 times 9 gives 18.
                Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                ' The rate adds the discount gap to the taxable value before dividing by quantity.
                ' With taxable 118, a gap of 18 and quantity 2, the rate is (18 + 118) / 2 = 68.
                Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                SetRowValue(GridView1, col1rate, unitRate)
            End If

        ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
            If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                Dim baseValue As Double = 0
                baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + Convert.ToDouble(TextEdit14.Text.ToString) / 100), 2)
                ' The total discount is the same percent-derived gap. The unit discount and rate
                ' are then read back from this stored value. Taxable 118 at 18 percent with
                ' quantity 3 gives a total of 18, a unit discount of 6 and a rate of (118 + 18) /
                ' 3 = 45.33.
                SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())
                Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                SetRowValue(GridView1, col1discount, unitDiscount)
                Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                SetRowValue(GridView1, col1rate, unitRate)
            End If

        End If
        ' Each tax amount is the taxable value times its rate over 100, rounded to 2 places. CGST
        ' 9 on 100 gives 9. A zero rate skips its block, so that amount keeps whatever value it
        ' already had. A failure in one block only clears the input box, and the later blocks
        ' still run.
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0 Then
                SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            ' The SGST rate is read here by field name "SGST", while the amount below uses
            ' colSGST.
            If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0 Then
                SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        Try

            ' The row total is the taxable value plus the four tax amounts. 100 + 9 + 9 + 0 + 0
            ' gives 118.
            SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2))
        Catch ex As Exception
            TextEdit14.Text = ""
        End Try
        TextEdit14.Text = ""
    End Sub

#End Region

#Region "2/Discount Apply button click"
    ''' <summary>
    ''' Reads TextEdit15 as a flat amount rather than a percentage. The tax recomputation and total
    ''' that follow mirror the percentage handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If TextEdit15.Text.ToString.Trim = "" Then
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
        ' On the unit-discount column, the entry becomes the per-unit discount. The rate then
        ' equals taxable divided by quantity plus that discount. Taxable 200, quantity 4 and an
        ' entry of 5 give a rate of 55 and a total discount of 20.
        If GridView1.FocusedColumn.FieldName = "1/Discount" Then
            If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString())
                ' The sum is turned into text and then assigned back to a Double, so Rate holds
                ' the unrounded number.
                Dim Rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString()
                SetRowValue(GridView1, col1rate, Rate)
                ' The total is read from the unit discount stored two steps earlier and is not
                ' rounded.
                Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                SetRowValue(GridView1, colTotalDiscount, totalDiscount)
            End If

        ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
            If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                ' On the total-discount column, the entry is rounded and stored as the total. The
                ' rate and unit discount are both derived from it. Taxable 200, quantity 4 and a
                ' total of 20 give a rate of 55 and a unit discount of 5.
                SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString())
                Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                SetRowValue(GridView1, col1rate, unitRate)
                Dim unitDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))
                SetRowValue(GridView1, col1discount, Math.Round(unitDiscount, 2))
            End If
        End If
        Try
            If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try
            If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
            End If
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        Try

            SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2))
        Catch ex As Exception
            TextEdit15.Text = ""
        End Try
        ' The box is cleared after every apply, so each click needs a fresh entry.
        TextEdit15.Text = ""
    End Sub
#End Region

#Region "Barcode Discount DoubleClick event"
    Private Sub RebtnDiscount_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RebtnDiscount.DoubleClick
        ' Opens FlyoutPanel3 as a beak form at the current mouse position, without an
        ' owner-relative placement.
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub
#End Region

#Region "BarCde Event"
    Private Sub TxtBarcode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBarcode.KeyDown
        Try

            ' Only the Enter key triggers a lookup, so a scanner that sends Enter after the code
            ' adds one row per scan.
            If e.KeyCode = Keys.Enter Then

                If DxValidationProvider1.Validate = True Then
                    Dim db As New NewsDBMLDataContext

                    ' Looks up the item by exact barcode within the current company and takes the
                    ' first match. Duplicate barcodes therefore resolve to whichever row the query
                    ' returns first.
                    Dim item = (From i In db.Itemslinqtables
                                 Where (i.SKU_Barcode = TxtBarcode.Text) And
                                    (i.Company_Code = _CompanyCode)
                                 Select i).FirstOrDefault
                    If item IsNot Nothing Then

                        ' A new grid row is added for every successful scan, even when the same
                        ' item is already on the invoice. The quantity starts at 1.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)


                        ' An expiry date at or before now only warns, and the item is still added.
                        ' A missing expiry date makes .Value throw, and the empty Catch absorbs
                        ' it, so no warning appears.
                        Try
                            'Message show if item is expired
                            If Not item.ExpireDate.Value = Nothing Then
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    GlobalModule.Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                            'Bar Code Expired Date
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' Convert.ToString of a null discount yields an empty string, so an item
                        ' without a discount gets 0.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If


                        Try

                            ' For prices that include tax, the discount is taken off the selling
                            ' price before the IGST rate is removed. The discount times quantity
                            ' is then added back. Price 118, discount 0 and IGST 18 give a rate of
                            ' 100. The alert shows the stored price and this new rate.
                            If item.Sell_Include_Tax = True Then
                                Dim newRate As Double = 0
                                Dim preTaxPrice As Double = 0

                                preTaxPrice = Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(item.IGST) / 100)


                                newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + preTaxPrice), 2)
                                SetRowValue(GridView1, col1rate, newRate)
                                Dim rateText As String
                                rateText = newRate.ToString

                                alert(Me, "Sale value included", "This item current prise is" + item.Selling_Price.ToString + ". " + "But now it is" + " " + rateText)
                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)

                            End If
                        Catch ex1 As Exception
                            ' Any failure in the tax-inclusive calculation falls back to the plain
                            ' selling price.
                            SetRowValue(GridView1, col1rate, item.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, item.Description)

                        ' A visible IGST column selects the IGST layout, where CGST and SGST are
                        ' forced to 0. Otherwise IGST is 0 and CGST and SGST come from the item.
                        ' Each comparison with "0.00" converts that text to the number 0, so a
                        ' zero rate is written as 0.
                        If colIGST.Visible = True Then
                            If Convert.ToDouble(item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)

                        Else

                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If


                        ' CESS is copied for either layout.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        'Grid Item Goes to edit open
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        ' Opening an editor on the third visible column and then on the first,
                        ' followed by UpdateCurrentRow, commits the new row while leaving focus on
                        ' the first column.
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the barcode box readies it for the next scan.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()

                        'Grid Item Goes to edit open

                    Else
                        ' Nothing is added when no item matches, and the barcode text stays in the
                        ' box.
                        GlobalModule.Msg("BarCode Not Found")
                    End If
                Else
                    ' This message appears whenever validation fails, before any lookup is made.
                    Msg("Business Name not available")
                End If
            End If

        Catch ex As Exception
            ' Errors are not shown to the user. They are appended to log.txt under the Setting
            ' folder next to the executable.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice1 BarCode" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

End Class
