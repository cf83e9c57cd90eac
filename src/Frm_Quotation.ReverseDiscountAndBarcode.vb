' Adds the reverse-discount and barcode-entry handlers of the quotation form, all of which write
' into the row GridView1 works on. Two buttons turn a typed value into per-unit discount, total
' discount and unit rate for the row. The formula is chosen by which discount column has focus,
' and both buttons then recompute each tax amount and the row total from the taxable value. A
' double-click on the discount button opens a flyout at the cursor. Pressing Return in the barcode
' box looks up the item by barcode and company, adds a grid row, and fills its item, quantity,
' discount, rate and tax rates.
Imports System.IO


Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Treats the value in TextEdit14 as a percentage contained in the row's taxable value, and
    ''' makes the part above taxable / (1 + pct / 100) the discount. The discount step runs only
    ''' when the '1/Discount' or 'Total Discount' column is focused. With any other column focused,
    ''' only the tax amounts and total are refreshed and the box is cleared.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel6.Click
        Try
        If TextEdit14.Text.ToString.Trim <> "" Then '' if textbox is not empty then  
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Guards the divisions by quantity. A zero quantity skips the discount step, but
                ' the tax and total steps below still run.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                    Dim baseValue As Double = 0
                    ' Example: taxable 118 with 18 entered gives baseValue = 118 / 1.18 = 100, so
                    ' the discount portion is 18.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' Per-unit discount is that portion divided by quantity and left unrounded:
                    ' with quantity 2 it is 9.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))

                    ' Total discount is read back from the per-unit cell: 2 × 9 = 18, rounded to 2
                    ' places.
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)

                    ' Unit rate adds the discount portion back onto the taxable value before
                    ' dividing: (18 + 118) / 2 = 68.
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) + Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)

                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then


                    Dim baseValue As Double = 0
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' Same base as the per-unit branch, but the whole portion goes into the
                    ' total-discount cell as text, and the per-unit figures are derived from that
                    ' cell. With taxable 118, 18% and quantity 2 this gives a total of 18, a unit
                    ' discount of 9 and a rate of 68.
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                    Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)

                End If
            End If
            ' Each tax amount is taxable × rate / 100, rounded to 2 places. It is written only
            ' when the rate is non-zero, so a zero rate leaves the cell's existing amount in
            ' place. A failure in one tax step clears the input box but does not stop the later
            ' steps.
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
                ' SGST is read by field name through GetRowCellValue on the focused row, not
                ' through GetRowValue like the other rates.
                If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) <> 0 Then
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
                ' The total is the taxable value plus the four tax amounts, rounded once at the
                ' end; e.g. 100 + 9 + 9 + 0 + 0 = 118.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            ' The box is cleared on the success path as well, so each click needs a freshly
            ' entered value.
            TextEdit14.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")  '' If Value Not Contain There than
        End If
        Catch ex As Exception
            ' Errors are appended to log.txt in the Setting folder under the startup path, tagged
            ' with the handler name. The entry holds the exception text followed by the stack
            ' trace from its last 'c' onwards.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Quotation WindowsUIButtonPanel6.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Treats the value in TextEdit15 as a flat amount rather than a percentage. The focused column
    ''' decides whether it is the per-unit or the total discount, and the tax and total steps then
    ''' run as on the percentage button.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
        If TextEdit15.Text.ToString.Trim <> "" Then '' if textbox is not empty then  
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' Quantity is checked for zero, as on the percentage button.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The entered amount is stored unrounded as the per-unit discount.
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(TextEdit15.Text.ToString)).ToString)

                    ' Unit rate = taxable / quantity + entered amount, not rounded: taxable 100,
                    ' quantity 4 and 5 entered give 25 + 5 = 30.
                    Dim unitRate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                    SetRowValue(GridView1, col1rate, unitRate)

                    ' Quantity times the stored per-unit discount, also unrounded: 4 × 5 = 20.
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If

            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The entered amount, rounded to 2 places, becomes the total discount, and
                    ' rate and per-unit discount are derived from the stored cell. Total 20,
                    ' taxable 100 and quantity 4 give a rate of (100 + 20) / 4 = 30 and a unit
                    ' discount of 5.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)


                    Dim unitRate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)

                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)

                End If
            End If

            ' Same tax refresh as on the percentage button. Each rate is compared with the string
            ' "0", which Visual Basic converts to a number for the comparison, and only IGST is
            ' rounded before comparing.
            Try
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' Row total, built the same way as on the percentage button.
                Dim totalAmount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, totalAmount)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try

            TextEdit15.Text = ""

        Else
            MessageBox.Show("Please Enter some value.")
        End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Quotation WindowsUIButtonPanel7.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Shows FlyoutPanel3 as a beak form at the current mouse position.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RebtnDiscount.DoubleClick

        Me.FlyoutPanel3.ShowBeakForm(Cursor.Position, False)

    End Sub

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Only Return is handled; validation runs then, and an invalid form answers with the
            ' message below.
            If e.KeyCode <> Keys.Return Then Exit Sub
            If DxValidationProvider1.Validate() Then
                If e.KeyCode = Keys.Return Then
                    ' Takes the first item whose SKU barcode and company code both match, using a
                    ' new data context for each lookup.
                    Dim itemDetail = (From i In New NewsDBMLDataContext().Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault
                    If itemDetail IsNot Nothing Then

                        ' AddNewRow focuses the new-item row, and the values below fill it.
                        GridView1.AddNewRow()

                        SetRowValue(GridView1, colItem, itemDetail.id)
                        SetRowValue(GridView1, colType, itemDetail.Type)
                        ' Any exception while reading or comparing the expiry date is swallowed,
                        ' so the row is still filled, just without the warning.
                        Try
                            If itemDetail.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(itemDetail.ExpireDate) Then
                                    MSG("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        SetRowValue(GridView1, colhsn_sac, itemDetail.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' A blank discount becomes 0.0, so the rate calculation below reads a
                        ' number.
                        If Convert.ToString(itemDetail.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, itemDetail.Discount)
                        End If

                        Try
                            If itemDetail.Sell_Include_Tax = True Then
                                Dim newRate As Double = 0
                                Dim excludeValue As Double = 0
                                ' For tax-inclusive prices, the discount is taken off the selling
                                ' price and the item's IGST rate is removed. For example, price
                                ' 118, discount 18 and IGST 18 give (118 − 18) / 1.18 ≈ 84.7458.
                                excludeValue = Convert.ToDouble(itemDetail.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(itemDetail.IGST) / 100))
                                ' The unit discount times quantity is then added back: 18 × 1 +
                                ' 84.7458 rounds to 102.75. With no discount, 118 at 18% gives
                                ' 100.
                                newRate = ((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + excludeValue))
                                newRate = Math.Round(newRate, 2)
                                SetRowValue(GridView1, col1rate, newRate)
                                Dim rateText As String = newRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & itemDetail.Selling_Price.ToString & ". But now it is " & rateText)
                            Else

                                SetRowValue(GridView1, col1rate, itemDetail.Selling_Price)

                            End If
                        Catch ex As Exception
                            ' If the tax-inclusive calculation throws, the plain selling price is
                            ' used as the rate.
                            SetRowValue(GridView1, col1rate, itemDetail.Selling_Price)
                        End Try


                        SetRowValue(GridView1, colDescription, itemDetail.Description)

                        ' The visibility of the IGST column picks the tax scheme. Either IGST
                        ' comes from the item and CGST and SGST are zeroed, or IGST is zeroed and
                        ' CGST and SGST come from the item. A zero rate is written as a literal
                        ' zero instead of the item's value.
                        If colIGST.Visible = True Then

                            If Convert.ToDouble(itemDetail.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, itemDetail.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)

                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(itemDetail.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, itemDetail.CGST)
                            End If
                            If Convert.ToDouble(itemDetail.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, itemDetail.SGST)
                            End If
                        End If


                        ' CESS is copied from the item under either scheme.
                        If Convert.ToDouble(itemDetail.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, itemDetail.CESS)
                        End If

                        ' Reassigning the focused row handle leaves the row unchanged. The editor
                        ' is opened on the third visible column and then the first, before
                        ' UpdateCurrentRow commits the new row. With fewer than three visible
                        ' columns this throws after the row has been filled, and the error is only
                        ' logged.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the box readies it for the next scan.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        MSG("BarCode Not Found")
                    End If
                End If
            Else
                ' Shown when DxValidationProvider1 validation fails, in which case no lookup is
                ' made.
                MSG("Business Name not available")
            End If
        Catch ex As Exception
            ' Logged like the button handlers, under the tag "Quotation BarCode".
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Quotation BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
