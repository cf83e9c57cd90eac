' Handles the item grid and toolbar of the quotation form. BarButtonItem1 commits the pending cell
' edit and validates the form. On a new quotation it also numbers the quotation from the company's
' latest one, then calls save. LeaveOrEditvalueEvent recomputes a line's discount, tax and total
' whenever focus leaves a row or changes column, so most handlers that fill or edit a row move the
' focused column to fire it. Rows removed from a saved quotation are queued in iDeletedDictionary.
' The due date in DateEdit2 is derived by change from DateEdit1, SpinEdit1 and ComboBoxEdit1.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving the focused column away and back posts the active cell editor's value and raises
        ' FocusedColumnChanged, so the row's totals are recalculated before validation and saving.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate Then
            WaitStart()
            If globamode = Mode.NewRow Then
                Using db As New DataClasses1DataContext
                    ' The quotation with the highest id for this company is taken as the latest
                    ' one, and its number is the base for the new one.
                    Dim lastQuotation = (From i In db.Quotations Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault
                    zeroPattern.Clear()
                    ' Builds one "0" per digit of _InvoiceLength, used as a zero-padding format
                    ' such as "0000".
                    For j = 1 To _InvoiceLength
                        zeroPattern.Append("0")
                    Next
                    If lastQuotation IsNot Nothing Then
                        Dim lastQuotationId As String = lastQuotation.Quotation_ID
                        ' Strips the prefix and parses the digits. For example, with prefix "QT"
                        ' and last ID "QT0041", this gives 41.
                        Invoice_ID = CType(lastQuotationId.Substring(_QTPrefix.Length), Integer)
                        ' VB's + between a numeric string and an Integer adds numerically, so "41"
                        ' + 1 stores 42 as the company's last number, and the format below gives
                        ' "QT0042". If no quotation exists yet, neither value is set here.
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", Invoice_ID.ToString + 1)
                        SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", _QTPrefix + String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID.ToString + 1))
                    End If
                End Using
            End If
            ' Runs in every mode after validation passes, not only for new quotations.
            save("")
            WaitStop()
        End If
    End Sub
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        ' Shows the button's Tag through Msg, after the same focus toggle posts the pending edit
        ' and refreshes the row's totals.
        Msg(BarButtonItem3.Tag)
    End Sub
    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub

    ''' <summary>
    ''' Derives a line's amounts from per-unit rate, per-unit discount, quantity and tax
    ''' percentages. For example, rate 100, discount 5, quantity 3, SGST 9 and CGST 9 give discount
    ''' 15, taxable 285, SGST and CGST 25.65 each, and total 336.3.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' The ribbon's document caption is compared to the company's state. A match applies SGST
        ' and CGST, and any other caption applies IGST only, so exactly one tax scheme is
        ' non-zero.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then ' For same state
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else ' For other state
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS applies in both cases, on the same taxable value.
        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)
        Val(GetRowValue(GridView1, colTaxableValues))
        Val(GetRowValue(GridView1, colTotalDiscount))
        ' Val turns empty or non-numeric cell values into 0, so a missing tax amount does not stop
        ' the total.
        Dim TotalTaxPrStat = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTaxPrStat)
    End Sub
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        ' Recomputes before focus leaves, so the row being left keeps correct amounts.
        ' UpdateCurrentRow then posts them to the data source.
        LeaveOrEditvalueEvent()
        Me.GridView1.BestFitColumns()
        Me.GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        Me.GridView1.BestFitColumns()
        Me.GridView1.UpdateCurrentRow()
    End Sub
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button starts a new row and opens the editor in the first visible column. Any
        ' other button deletes.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim quotationId As Integer
            ' A blank invoice code means the row does not yet belong to a saved quotation, and its
            ' id is treated as 0.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                quotationId = 0
            Else
                quotationId = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            ' Non-numeric item or quantity cells are recorded as 0, so building the record cannot
            ' throw on those two values.
            Dim removedRow As New DeletedList With {.ItemID = If(IsNumeric(GridView1.GetFocusedRowCellValue(colItem)), CInt(GridView1.GetFocusedRowCellValue(colItem)), 0), .ItemQuantity = If(IsNumeric(GridView1.GetFocusedRowCellValue(colQuantity)), CInt(GridView1.GetFocusedRowCellValue(colQuantity)), 0), .QuotationID = quotationId}
            ' Only rows linked to a quotation id are queued, so save can process them. Unsaved
            ' rows are just removed from the grid.
            If removedRow.QuotationID <> 0 Then
                iDeletedDictionary.Add(removedRow)
            End If
            GridView1.DeleteSelectedRows()
        End If
    End Sub
    ''' <summary>
    ''' The sender is late-bound. The value comes from the focused row of the lookup's popup view,
    ''' which is the row just picked, looked up by the data field name.
    ''' </summary>
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' When validation passes, the new grid row is filled from the chosen item.
        If DxValidationProvider1.Validate Then
            Dim selItem As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                ' A missing or unconvertible ExpireDate throws inside the Try and is ignored, so
                ' no warning appears in that case.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try
            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            SetRowValue(GridView1, colQuantity, 1)
            ' An empty item discount becomes 0.0, so the total calculations never read a blank
            ' discount.
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If
            Try
                ' For prices that include tax, the rate is recovered by removing IGST from the
                ' discounted selling price and adding back the discount times quantity. For
                ' example, selling 118, discount 10 and IGST 18 give 108 / 1.18 = 91.525, then 10
                ' × 1 + 91.525, rounded to 101.53.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim newRate As Double = 0
                    Dim preTaxPrice As Double = 0
                    preTaxPrice = Convert.ToDouble((GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount))) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                    newRate = Math.Round(Convert.ToDouble(((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + (preTaxPrice))), 2)
                    SetRowValue(GridView1, col1rate, newRate)
                    Dim rateText As String = newRate.ToString
                    alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + rateText)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                ' Any failure above, such as a null or non-boolean "Sell Include Tax", falls back
                ' to the plain selling price.
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try
            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' A visible IGST column marks an interstate quotation, so only IGST is copied and CGST
            ' and SGST are zeroed. Otherwise the reverse applies.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                ' The string "0.00" is converted to a number for the comparison, so a zero rate is
                ' written as a literal 0 rather than the item's value.
                If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.00)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                End If
                If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If
            End If
            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If
            ' Moving focus to the third visible column and back to the first fires
            ' FocusedColumnChanged, which computes the amounts. UpdateCurrentRow then commits the
            ' row, and AddNewRow starts the next line.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()
        Else
            ' Clearing the value raises this event again with Nothing, and this early return stops
            ' that second pass from showing the message twice.
            If CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue Is Nothing Then Return
            CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
            Msg("Business Name not available")
        End If
    End Sub
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        Dim count As Integer
        ' Walking backwards keeps the indices of rows still to be checked valid after DeleteRow
        ' shifts later rows up. Rows whose item shows "No Item" are dropped.
        For count = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(count, colItem) = "No Item" Then
                GridView1.DeleteRow(count)
            End If
        Next
        ' Re-applied on every row count change. Date columns get a long date format, and Double
        ' columns get two-decimal display plus a summed footer.
        For Each column As GridColumn In GridView1.Columns
            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens a business-entry form, then reloads the company's Business table so the lookup can
        ' list a newly added business.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern for items: after Child returns, the Item table is refilled for the current
        ' company.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub
    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1 days, months or years, chosen by the combo index.
    ''' Any other index leaves it unchanged. AddMonths and AddYears clamp to the last valid day of
    ''' shorter months.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                ' SpinEdit1.Text is converted implicitly to a number, so non-numeric text throws
                ' here.
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select
    End Sub
    Private Sub SpinEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub
    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub
    Private Sub DateEdit2_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the offset flyout. The due date is recalculated at once from
        ' the current spin and combo values.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()

        End If
    End Sub
    Private Sub TextEdit3_Properties_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            ' TextEdit4's text overwrites TextEdit3. No other field is touched.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub
    Private Sub New_Sale_Invoice_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        ' Validating on first show marks required fields straight away.
        DxValidationProvider1.Validate()
        ' Stores the grid's total of line amounts at opening in OldValue.
        OldValue = GetTotal(colTotalAmt_)
    End Sub
    Private Sub BarCheckItem1_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub
    Private Sub BarCheckItem2_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub
    Private Sub BarCheckItem3_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' When shown again, Type and HSN/SAC are placed at visible positions 4 and 5, next to
            ' each other.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub
End Class
