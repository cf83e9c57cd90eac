' Handles deleting a purchase invoice and the discount tools for its item grid. deletingoperatin
' runs two deletion helpers and may record a payment-back debit in the business ledger. It then
' saves the invoice and item tables and closes the form. The grid's discount button opens a flyout
' with an amount box (TextEdit15) and a percentage box (TextEdit13). Each box's apply button
' rewrites the focused row's discount, rate or taxable value, then its tax amounts and line total.
' Three bar check items pin or show grid columns.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The steps run in a fixed order between WaitStart and WaitStop: the inventory and balance
    ''' deletion helpers, then an optional ledger debit, then the two table adapter saves. The form
    ''' closes even if a save fails, because each save catches its own error. totalamount is used
    ''' only for the ledger debit.
    ''' </summary>
    Sub deletingoperatin(ByVal totalamount As Double)
        WaitStart()
        deletinginventoryoperation()

        deletingbusinessbalance()

        ' The debit is added only when the prompt returns 1; any other answer goes straight to
        ' saving.
        If UserMeessageYesNo("Dear sir, If you're sure this person had given you money, then may i add debit to him?") = 1 Then

            Dim db As New DataClasses1DataContext
            ' Takes the newest ledger row (highest id) for the party number in TextEdit2 and this
            ' company, so the new entry carries on from its closing balance. With no earlier row,
            ' no debit is written.
            Dim result = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If Not result Is Nothing Then
                ' The closing balance drops by the amount: a previous closing of 5000 and a total
                ' of 1200 give 3800.
                Dim ledgerEntry As New Business_Balance_Ledger With
                    {
                        .Date = DateEdit1.DateTime,
                        .Type = "Payment Get Back",
                        .Note = totalamount.ToString + " Rupees get back",
                        .Debit = totalamount,
                        .Doc_No = TextEdit1.Text,
                        .Company_Code = _CompanyCode,
                        .Identy = Val(TextEdit2.EditValue),
                        .Closing_Balance = result.Closing_Balance + -totalamount}
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                ' SubmitChanges commits the ledger row at once, apart from the dataset saves
                ' below.
                db.SubmitChanges()
            End If
        End If

        Try


            ' Validate and EndEdit push any pending edit into the dataset before Update writes the
            ' invoice table. The item table is saved in its own Try, so a failure here does not
            ' stop it.
            Me.Validate()
            Me.PurchaseInvoiceBindingSource.EndEdit()
            Me.Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)

        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try

            Me.Validate()
            Me.PurchaseInvoiceItemListBindingSource.EndEdit()
            Me.Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        WaitStop()
        ' Closing happens after both saves, whatever their outcome.
        Me.Close()
    End Sub

    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try
            TextEdit2.Focus()
            ' Validating at once marks required editors that are still empty as soon as the form
            ' appears.
            DxValidationProvider1.Validate()
            ' OldValue stays 0: the order becomes a new invoice, so its whole total is credited to the supplier.
        Catch ex As Exception
            Msg("Error")
        End Try
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        ' Pins the item column to the left edge so it stays in view while the grid scrolls
        ' sideways.
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            ' Pins the line total column to the right edge, or releases it when unchecked.
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub


    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Indexes 4 and 5 place the two columns side by side. Hiding a column drops its
            ' position, so both are set again each time they are shown.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try

            ' Opens the discount flyout as a beak form at the mouse pointer. Its two apply buttons
            ' are handled below.
            FlyoutPanel3.ShowBeakForm(Cursor.Position, False)

        Catch ex As Exception
            ' Errors go to log.txt under the Setting folder, with the handler name, the message
            ' and the stack trace from its last letter c onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice1   RepBtnDiscount.ButtonClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Applies an amount discount typed in TextEdit15 to the focused row. The focused grid column
    ''' decides whether the amount is per unit or in total. Any other column leaves discount and
    ''' rate alone and only recomputes taxes and total.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        'Per Quantity Rate Discount
        'Total Discount
        Try
            If TextEdit15.Text.ToString.Trim <> "" Then
                ' The typed amount becomes the per-unit discount and the taxable value is kept;
                ' the rate is worked back from it. For example, taxable 900, quantity 10 and
                ' discount 5 give a rate of 95 and a total discount of 50.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    ' A zero quantity skips the discount, which keeps the divisions below from
                    ' dividing by zero.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        'Set Per Unit Discount
                        SetRowValue(GridView1, col1discount, (Convert.ToDouble(TextEdit15.Text.ToString)).ToString)

                        'Set Per Unit Final Price
                        Dim unit_price As Double = (((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString))).ToString
                        SetRowValue(GridView1, col1rate, unit_price)

                        'Set Total Discount
                        Dim TotalDiscount As Double = (Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)))
                        SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                    ' The typed amount is the total discount. Taxable 900, quantity 10 and a total
                    ' of 50 give a rate of 95 and a per-unit discount of 5, each rounded to two
                    ' places.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        'Set Total Discount
                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                        'Set Per Unit Final Price
                        Dim unit_price As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                        SetRowValue(GridView1, col1rate, unit_price)

                        'Set Per Unit Discount
                        Dim per_unit As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, per_unit)

                    End If
                End If

                ' Each tax amount is the taxable value times its percentage over 100, rounded to
                ' two places; a zero percentage leaves the old amount untouched. Every tax has its
                ' own Try, so a bad cell clears the input box while the next tax still runs.
                Try
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try

                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    ' The line total is the taxable value plus the four tax amounts, rounded once
                    ' at the end: 900 with 81 CGST and 81 SGST gives 1062.
                    Dim totalAmount As Double = (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2))
                    SetRowValue(GridView1, colTotalAmt_, (totalAmount))
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                ' Reached only when the steps above finish. An error in the discount branch jumps
                ' to the outer Catch, which logs it and leaves the flyout open with the input
                ' kept.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice1   WindowsUIButtonPanel7.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Applies a percentage discount typed in TextEdit13 to the focused row. Unlike the amount
    ''' button, it keeps the rate and rewrites the taxable value, then recomputes taxes and total
    ''' the same way.
    ''' </summary>
    Private Sub WindowsUIButtonPanel5_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel5.Click
        'Discount
        Try
            If TextEdit13.Text.ToString.Trim <> "" Then
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        Dim unit_discount As Double = 0
                        ' Here the percentage is taken of the rate: rate 200 at 5% gives 10 per
                        ' unit, so quantity 3 gives taxable 570 and a total discount of 30.
                        unit_discount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                        SetRowValue(GridView1, col1discount, unit_discount.ToString)

                        Dim taxableValue As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1rate)) - unit_discount * Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)

                        Dim total_disc As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                        SetRowValue(GridView1, colTotalDiscount, total_disc)

                    End If

                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then

                        Dim totalDiscount As Double = 0
                        ' Here the percentage is taken of the rate times the quantity. For example,
                        ' a rate of 100 at 10% with quantity 5 gives a total discount of 50,
                        ' taxable 450 and a per-unit discount of 10.
                        totalDiscount = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(TextEdit13.Text.ToString) / 100, 2)
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount.ToString)

                        Dim taxableValue As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, col1rate)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) - totalDiscount), 2)
                        SetRowValue(GridView1, colTaxableValues, taxableValue)

                        Dim unit_disc As Double = Math.Round((totalDiscount) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, unit_disc)

                    End If

                End If

                'Total Tax Amt as well... IGSTAmt

                Try
                    ' Same tax pass as the amount button, now working on the taxable value just
                    ' written, so tax amounts follow the discount.
                    If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try

                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2)))
                    End If
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try

                Try
                    ' The total reads the tax amounts as they now stand, including any left
                    ' unchanged because their percentage was zero.
                    Dim totalAmount As Double = (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2))
                    SetRowValue(GridView1, colTotalAmt_, (totalAmount))
                Catch ex As Exception
                    TextEdit13.Text = ""
                End Try
                TextEdit13.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Same logging as the other handlers, tagged with this button's name.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice1   WindowsUIButtonPanel5.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
