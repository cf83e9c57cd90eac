' Fills and recalculates the line items of a delivery challan grid (GridView1), and also runs a
' few small form helpers. Picking an item in the lookup copies its type, HSN/SAC, discount, rate
' and tax percentages into the focused row, commits the row and opens a new one. A typed
' tax-inclusive total can be worked backwards into taxable value, unit rate, discount and per-tax
' amounts. Other handlers pin or show grid columns, derive a date from a base date plus an offset,
' copy an address, and reload lookup tables after child forms open.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when DxValidationProvider1 validates; otherwise the editor is closed and no item
    ''' values are written. Quantity is set to 1 before the rate is worked out, because the
    ''' tax-inclusive branch reads quantity back from the row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        If DxValidationProvider1.Validate() Then
            'Here I tried to get ItemID 
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)


            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            Try
                ' A missing or unparseable expiry date throws and is ignored, so only a readable
                ' date at or before the current moment gives the warning.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then Msg("W:Keep in mind that item date has been expired!")
            Catch ex As Exception

            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            SetRowValue(GridView1, colQuantity, 1)
            ' An empty discount becomes 0.0, so the subtraction in the tax-inclusive rate below
            ' always has a number to use.
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If




            ' The catch falls back to the plain selling price whenever the flag or any price,
            ' discount or IGST value cannot be converted.
            Try
                'Sell include Tax option  
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim newRate As Double = 0.00

                    Dim SellPricewithoutTax As Double = 0.00

                    ' The discount is taken off the price, which is then divided by 1 plus
                    ' IGST/100. The discount times quantity (1 here) is added back. For example,
                    ' price 118, discount 10 and IGST 18 give 108 / 1.18 = 91.525, plus 10 =
                    ' 101.53 after rounding.
                    SellPricewithoutTax = (Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount))) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)

                    newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + SellPricewithoutTax), 2)
                    SetRowValue(GridView1, col1rate, newRate)

                    Dim rateText As String = newRate.ToString()
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString() & ". But now it is " & rateText)

                Else

                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

                End If
            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' A visible IGST column means IGST only, with CGST and SGST zeroed. Otherwise IGST is
            ' zeroed and CGST and SGST come from the item. Either way, only one tax scheme is
            ' non-zero on the row.
            If colIGST.Visible Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)

                ' DBNull is checked first so the conversion is reached only for a real value; a
                ' zero rate is stored as 0.
                If IsDBNull(GetFromSearchLookup(sender, "CGST")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.00)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If

                If IsDBNull(GetFromSearchLookup(sender, "SGST")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If

            End If
            ' CESS is set apart from the IGST/CGST choice, so it applies in both tax schemes.
            If IsDBNull(GetFromSearchLookup(sender, "CESS")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If

            '=================== This will move to next line  ===========================

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            ' Moving focus to the third and then the first visible column, opening the editor each
            ' time, ends the lookup edit before the row is committed and a blank row is appended
            ' for the next item.
            GridView1.FocusedColumn = GridView1.VisibleColumns.Item(2)
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns.Item(0)
            GridView1.ShowEditor()

            GridView1.UpdateCurrentRow()

            GridView1.AddNewRow()                   ' Add Another row in grid after 1 row filled

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")

        End If
    End Sub

    ''' <summary>
    ''' Each change in row count deletes rows whose item shows "No Item", then reapplies display
    ''' formats. Date columns show day, month name, year and weekday, and Double columns show two
    ''' decimals with a summed footer.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged     'Delete No Item from Gridview

        For a As Integer = 0 To GridView1.RowCount - 1 ' this line is use for next row automatic is visible after delete any row
            If GridView1.GetRowCellDisplayText(a, colItem) = "No Item" Then
                GridView1.DeleteRow(a)
            End If
        Next
        For Each gc As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            If gc.ColumnType.ToString = "System.DateTime" Then
                gc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                gc.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If gc.ColumnType.ToString = "System.Double" Then
                gc.DisplayFormat.FormatType = FormatType.Numeric
                gc.DisplayFormat.FormatString = " {0:n2}"
                gc.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                gc.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' The Business table for _CompanyCode is refilled after Child is called, so the business
        ' lookup can list a record added there.
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Likewise refills the Item table so the item lookup can list a new item.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)

    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick

        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1 units: index 0 adds days, 1 months and 2 years.
    ''' Any other index leaves DateEdit2 unchanged. For example, 30 with index 0 gives DateEdit1
    ''' plus 30 days.
    ''' </summary>
    Sub change()


        Select Case ComboBoxEdit1.SelectedIndex

            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(Me.SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(Me.SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(Me.SpinEdit1.Text)

        End Select

    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    ''' <summary>
    ''' Only the ellipsis button opens the offset panel, then recomputes the date at once from the
    ''' current spin and combo values.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If

    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            ' Overwrites TextEdit3 with the text of TextEdit4.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")

        End If
    End Sub

    Sub deletingoperatin(ByVal totalamount As Double)


    End Sub


    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        ' Keeps the grid's total-amount figure as it stood when the form first appeared.
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        ' When shown, type and HSN/SAC are placed at visible positions 4 and 5; hiding them keeps
        ' no position.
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

    ''' <summary>
    ''' Works backwards from a typed tax-inclusive total for the focused row. Blank or non-numeric
    ''' input stops with a message and leaves the row unchanged.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString.Trim <> "" Then
            Dim enteredTotal As Double
            If Not Double.TryParse(TextEdit7.Text.ToString, enteredTotal) Then
                MessageBox.Show("Please enter a valid number.")
                Return
            End If
            Dim focusedView As DevExpress.XtraGrid.Views.Grid.GridView = GridControl1.FocusedView
            Dim row As DataRowView = focusedView.GetRow(focusedView.FocusedRowHandle)
            ' A zero quantity skips the whole calculation, which prevents the division by quantity
            ' in the unit rate.
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                Dim rowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)
                ' This typed total is a first value only; it is replaced below by the sum of the
                ' taxable value and the tax amounts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))
                Dim taxableValue As Double = 0.00
                Dim unitRate As Double = 0.00
                ' The typed value is a tax-inclusive total, so dividing by dratenex the summed
                ' CESS, IGST, SGST and CGST rates gives the taxable value. For example, 236 with
                ' CGST 9 and SGST 9 gives 236 / 1.18 = 200.
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                ' Unit rate is (discount × quantity + taxable value) / quantity. For example,
                ' taxable 200 with quantity 2 and discount 5 gives (10 + 200) / 2 = 105.
                unitRate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                ' Stored as a two-decimal string, and the tax amounts below read this stored value
                ' back, so it must be written before them.
                SetRowValue(GridView1, colTaxableValues, taxableValue.ToString("F"))

                SetRowValue(GridView1, col1rate, unitRate.ToString)

                Dim totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, totaldiscount)
                Try
                    ' Each tax amount is taxable value × rate / 100 and is written only for a
                    ' non-zero rate, so a zero-rate column keeps its old amount. A value that
                    ' cannot be converted only clears the text box, and the next step still runs.
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"))) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"))) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    ' Adds all four amount columns to the taxable value. For example, 200 with
                    ' CGST 18 and SGST 18 gives 236, which matches the typed total.
                    Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ' Commits the recalculated row and clears the input, ready for another entry.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""

            End If
        Else

            MessageBox.Show("Please Enter some value.")
        End If
    End Sub
End Class
