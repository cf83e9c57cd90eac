' Handles the item grid and surrounding controls of a sale-return invoice form. Choosing an item
' in the grid's search lookup fills the focused row from the lookup's columns, commits the row and
' starts a new one. RowCountChanged removes "No Item" rows and formats date and double columns. A
' flyout opened from a grid button takes a typed line total, and WindowsUIButtonPanel3_Click works
' back from it to the taxable value, rate, discount and tax amounts of the focused row. Other
' handlers open child forms and then refill the Business and Item tables for _CompanyCode, pin or
' show columns, and route spin, combo and date changes to change().
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs when an item is chosen in the Item cell. The row is filled only when
    ''' DxValidationProvider1 passes; otherwise the editor is closed and a message is shown.
    ''' Quantity and discount are written before the rate because the rate is derived from them.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        If (DxValidationProvider1.Validate()) Then
            Dim itemText = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                ' A missing or unconvertible ExpireDate throws inside the Try and is ignored, so
                ' no warning appears and filling goes on.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:" & "Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception
            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Quantity always starts at 1 for a newly picked item, and the tax-inclusive rate
            ' below reads it back from the row.
            SetRowValue(GridView1, colQuantity, 1)
            ' A blank Discount becomes 0.0 so the rate arithmetic below always has a number.
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' For tax-inclusive prices only IGST is stripped: (Selling Price − discount) / (1
                ' + IGST/100), then discount × quantity is added back. Example: price 118,
                ' discount 10, IGST 18 gives 108 / 1.18 = 91.525…, plus 10 × 1 = 101.53.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim rate, preTaxPrice As Double
                    rate = 0.0 : preTaxPrice = 0.0
                    preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)
                    rate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    Dim rateText As String = rate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try

            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' Visibility of colIGST chooses the tax scheme: when shown, only IGST is copied and
            ' CGST and SGST are zeroed; when hidden, IGST is zeroed and CGST and SGST are copied.
            ' A zero percentage is written as an explicit 0.
            If colIGST.Visible = True Then
                If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then SetRowValue(GridView1, colIGST, 0.0) Else SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0) : SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then SetRowValue(GridView1, colCGST, 0.0) Else SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then SetRowValue(GridView1, colSGST, 0) Else SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
            End If

            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then SetRowValue(GridView1, colCESS, 0) Else SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))

            ' Moves focus to the third visible column and then to the first, opening the editor
            ' each time, before the row is committed.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

            ' UpdateCurrentRow commits the filled values to the bound row before AddNewRow starts
            ' the next empty row.
            GridView1.UpdateCurrentRow()

            GridView1.AddNewRow()

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change in row count, including the deletions it makes itself.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Walks from the last row down so deleting row i does not shift rows still to be checked.
        ' Example: rows 0 to 3 with rows 1 and 3 showing "No Item" lose row 3, then row 1, and
        ' keep rows 0 and 2.
        For i As Integer = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then GridView1.DeleteRow(i)
        Next

        ' Column types are matched by type name; date columns get a long format with the day name,
        ' double columns get two decimals and a footer sum.
        For Each column As GridColumn In GridView1.Columns
            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' The Business table is refilled after the child form call so a newly added business can
        ' appear in the form's data.
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The Item table is refilled after the child form call so a newly added item can appear in
        ' the form's data.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    ''' <summary>
    ''' FlyoutPanel1 is hidden again by WindowsUIButtonPanel3_Click after a total is applied.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub

    ''' <summary>
    ''' SpinEdit1 and ComboBoxEdit1 both recompute through change(), as does the DateEdit2 ellipsis
    ''' button.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the ellipsis button reacts; it opens FlyoutPanel2 beside the cursor, focuses
        ' SpinEdit1 and calls change() at once rather than waiting for an edit.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            ' Replaces whatever TextEdit3 held with the text of TextEdit4.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit1.Focus()
        ' Validating on Shown flags empty required fields at once; OldValue keeps the colTotalAmt_
        ' total as it stood when the form first appeared.
        DxValidationProvider1.Validate()
        OldValue = CDbl(GetTotal(colTotalAmt_))
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        ' BarCheckItem1 and BarCheckItem2 pin the Item column left and the total column right only
        ' while checked.
        If BarCheckItem1.Checked Then colItem.Fixed = FixedStyle.Left Else colItem.Fixed = FixedStyle.None
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then colTotalAmt_.Fixed = FixedStyle.Right Else colTotalAmt_.Fixed = FixedStyle.None
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
            ' Shown Type and HSN/SAC columns are placed at visible positions 4 and 5; hiding them
            ' leaves their values in the rows.
            colType.Visible = True : colhsn_sac.Visible = True : colType.VisibleIndex = 4 : colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False : colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
    End Sub

    ''' <summary>
    ''' Applies a typed line total to the focused row: stores it, derives taxable value, per-unit
    ''' rate, total discount and tax amounts from the row's percentages, then rebuilds the total
    ''' from those parts.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        ' A blank, whitespace or non-numeric entry is refused before any row value changes.
        Dim enteredTotal As Double
        If TextEdit7.Text.ToString.Trim <> "" AndAlso Double.TryParse(TextEdit7.Text.ToString, enteredTotal) Then
            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim dataRow = CType(view.GetRow(view.FocusedRowHandle), DataRowView)
            ' Quantity must be nonzero because the rate divides by it; a zero quantity leaves the
            ' row untouched and the flyout open.
            If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                Dim newRowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
                ' The entered total is stored rounded to two places, but it is overwritten further
                ' down by the sum of the parts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

                Dim taxableValue = 0.0 : Dim rate = 0.0
                ' Works back from the entered total to the taxable value by dividing by dratenex
                ' the summed rates. For example, 118 with CGST 9 and SGST 9 gives 118 / 1.18 =
                ' 100.
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                ' The per-unit rate adds the line discount back and divides by quantity. Example:
                ' total 236, CESS 0, IGST 0, CGST 9, SGST 9, quantity 2, discount 5 gives taxable
                ' 236 / 1.18 = 200 and rate (5 × 2 + 200) / 2 = 105.
                rate = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                ' Taxable value is stored as text with two decimals, and the tax amounts below
                ' read it back from the cell, so they use the rounded figure.
                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                SetRowValue(GridView1, col1rate, rate.ToString)

                ' Total discount is quantity × per-unit discount, for example 2 × 5 = 10.
                Dim TotalDiscount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, TotalDiscount)

                ' Each tax amount is written only when its percentage is nonzero, so a zero-rate
                ' tax keeps whatever amount the cell already held. A failure in any block clears
                ' TextEdit7 and goes on to the next block.
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0.0 Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0.0 Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0.0 Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0.0 Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    ' The final total sums the taxable value and the four amount cells and
                    ' replaces the entered total, so rounding of the parts can make it differ
                    ' slightly. Example: 200 + 18 + 18 + 0 + 0 = 236.
                    Dim totalAmount = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, totalAmount)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ' The row is committed, the input cleared and the flyout closed whether or not any
                ' tax block failed.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

End Class
