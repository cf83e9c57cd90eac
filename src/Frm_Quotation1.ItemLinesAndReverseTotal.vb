' Handles the quotation form's item grid and a few header controls. Picking an item in the search
' lookup fills the focused row with the item's type, HSN/SAC, quantity, discount, rate and tax
' percentages, then starts a new row. A separate button works backward from a tax-inclusive total
' typed into TextEdit7 to the focused row's taxable value, per-unit rate, total discount and each
' tax amount. Other handlers reformat columns when the row count changes, refill lookup tables
' after the child entry forms, derive DateEdit2 from DateEdit1 plus an offset, and pin or show
' grid columns.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting.Shape
Imports DevExpress.Export
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs only when DxValidationProvider1.Validate passes. It reads from the chosen lookup row
    ''' with GetFromSearchLookup and writes to the focused grid row with SetRowValue. Order matters
    ''' here: col1discount and colQuantity must be written before the rate is computed, because that
    ''' step reads them back from the row.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged

        If DxValidationProvider1.Validate() Then

            Dim ItemName As String = GridView1.GetFocusedRowCellDisplayText(colItem)

            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            Try
                ' A missing or unparseable ExpireDate throws and is swallowed, so the item still
                ' loads; the warning appears only when the date has already passed.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))

            SetRowValue(GridView1, colQuantity, 1)

            ' An empty discount becomes 0.0, so the rate arithmetic below always finds a number in
            ' col1discount.
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            Try
                ' For tax-inclusive prices, the discount is subtracted, the IGST rate is stripped
                ' out, and discount times quantity is added back. Example with price 118, discount
                ' 10, quantity 1 and IGST 18: (118 − 10) / 1.18 ≈ 91.5254, plus 10 gives 101.53.
                ' With discount 0 the rate is 100.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim newRate As Double = 0, preTaxPrice As Double = 0
                    preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)
                    SetRowValue(GridView1, col1rate, newRate)
                    Dim alertstring As String = newRate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & alertstring)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                ' If any lookup value fails to convert, the plain selling price is used as the
                ' rate.
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try

            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' The visibility of the IGST column picks the tax scheme. When it is visible, only
            ' IGST is copied and CGST/SGST are zeroed; otherwise IGST is zeroed and CGST/SGST are
            ' copied. Each row therefore carries only one scheme.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If
                If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If
            End If

            ' CESS is copied in both schemes; a zero rate is stored as 0.
            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If

            ' Focus moves to the third visible column and opens its editor, then returns to the
            ' first visible column, before the row is committed and a blank row is appended for
            ' the next item. VisibleColumns(2) needs at least three visible columns.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()


            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()

        Else
            ' When validation fails, the item selection is cleared and no row values are
            ' written.
            If CType(sender, BaseEdit).EditValue Is Nothing Then Return
            ' Clearing EditValue raises EditValueChanged again. If validation still fails on that
            ' second call, the Nothing check above returns early, so the message is not shown
            ' twice.
            CType(sender, BaseEdit).EditValue = Nothing
            Msg("Business Name not available")
        End If

    End Sub

    ''' <summary>
    ''' Walks backward so deleting a row does not shift the indexes of rows not yet checked. Rows
    ''' whose item displays as "No Item" are removed.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        For i As Integer = GridView1.RowCount - 1 To 0 Step -1
            Dim ItemDescription As String = GridView1.GetRowCellDisplayText(i, colItem)
            If ItemDescription = "No Item" Then
                GridView1.DeleteRow(i)
            End If

        Next

        ' Re-applied on every row count change: DateTime columns get a long date format, and
        ' Double columns get two-decimal display with a Sum footer summary.
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If

        Next

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the child entry form, the Business table is refilled for _CompanyCode so that new
        ' records can appear in the lookup.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern for items, refilling the Item table that backs the item lookup.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1's value, in units chosen by ComboBoxEdit1: index
    ''' 0 is days, 1 is months, 2 is years. For example, 10 with index 0 adds ten days. Any other
    ''' index leaves DateEdit2 unchanged. SpinEdit1.Text is converted to a number implicitly.
    ''' </summary>
    Sub change()
        ' Day is selected 
        Select Case ComboBoxEdit1.SelectedIndex
            ' Adding x days to date 
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.
                           AddDays(SpinEdit1.Text)

                ' month is selected 
                ' Adding montha to date 
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.
                           AddMonths(SpinEdit1.Text)

                ' year is selected 
                ' Adding x years to date 
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.
                           AddYears(SpinEdit1.Text)
        End Select
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' Call the change function 
        change()
    End Sub

    ''' <summary>
    ''' The glyph button opens the flyout holding the offset controls and recomputes DateEdit2 at
    ''' once, so the date matches the current offset before anything is edited.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            ' Copies TextEdit4 into TextEdit3; the alert describes this as copying the shipping
            ' address to the billing address.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Sub deletingoperatin(ByVal totalamount As Double)
    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()

        ' Captures the colTotalAmt_ total through GetTotal once, when the form is first shown, and
        ' keeps it in OldValue.
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            ' Checking the item pins the item column to the left edge while scrolling.
            colItem.Fixed = Columns.FixedStyle.Left
        Else
            colItem.Fixed = Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
            colType.Visible = True
            colhsn_sac.Visible = True

            ' When shown, type and HSN/SAC are placed at visible positions 4 and 5.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reverse calculation from a tax-inclusive total typed into TextEdit7. Example: quantity 2,
    ''' discount 5, IGST 18, other rates 0, total 236. Taxable value = 236 / 1.18 = 200. Rate = (5 ×
    ''' 2 + 200) / 2 = 105. Total discount = 10. IGST amount = 36. Rebuilt total = 236.
    ''' </summary>
    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        If TextEdit7.Text.ToString.Trim = "" Then
            MessageBox.Show("Please Enter some value.")
        Else


            Dim View As GridView = CType(GridControl1.FocusedView, GridView)

            Dim dataRow As DataRowView = CType(View.GetRow(View.FocusedRowHandle), DataRowView)

            Dim quantity As Double = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")


            ' A zero quantity skips the whole calculation, since the rate below divides by
            ' quantity.
            If quantity <> "0" Then

                Dim newRowHandle = GridView1.GetRowHandle(GridView1.DataRowCount)
                Dim TaxableValue As Double = 0.0
                Dim RateWithDiscount As Double = 0.0

                Try
                ' All four tax rates are summed and removed from the total in one division.
                TaxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) _
                + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) _
                + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))

                RateWithDiscount = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + TaxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)
                Catch ex As Exception
                    TextEdit7.Text = ""
                    MessageBox.Show(ex.Message)
                    Return
                End Try

                ' This typed total is overwritten later by the rebuilt sum of taxable value and
                ' tax amounts.
                SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

                SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(TaxableValue).ToString("F"))

                SetRowValue(GridView1, col1rate, RateWithDiscount.ToString)

                Dim Totaldiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)
                SetRowValue(GridView1, colTotalDiscount, Totaldiscount)

                ''''''''''''''''''''''''IGST
                Try
                    ' Each tax block writes its amount only for a nonzero rate. A failure there
                    ' clears the input but lets the remaining blocks run.
                    Dim taxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)

                    If taxRate = 0.0 Then
                    Else
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ''''''''''''''''''''CGST
                Try
                    Dim taxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2)

                    If taxRate = 0.0 Then
                    Else
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try


                '''''''''''''''''''SGST
                Try
                    Dim taxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)

                    If taxRate = 0.0 Then
                    Else
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try


                '''''''''''''''''CESS
                Try
                    Dim taxRate As Double = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2)

                    If taxRate = 0.0 Then

                    Else
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    ' The final total is the taxable value plus the four stored amounts. Because
                    ' each amount is rounded to two decimals, it can differ by a few paise from
                    ' the typed figure.
                    Dim AmtWithTax As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    SetRowValue(GridView1, colTotalAmt_, AmtWithTax)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                ' Commits the focused row's edits to the data source and clears the input for the
                ' next entry.
                GridView1.UpdateCurrentRow()
                TextEdit7.Text = ""

            End If
        End If

    End Sub


End Class
