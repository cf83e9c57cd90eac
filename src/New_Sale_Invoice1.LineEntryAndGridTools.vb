' Handles line entry on the sale invoice grid and the controls around it. Picking an item in the
' search lookup fills the focused row from the lookup's focused row. LeaveOrEditvalueEvent then
' recomputes discount, taxable value, GST and total whenever the user leaves a row or changes
' column. Removed lines are queued in iDeletedDictionary. deletinginventoryoperation adds the
' remaining rows to that queue and writes stock-return entries to the inventory ledger. The rest
' sets the due date, copies addresses, opens forms for new businesses and items, and pins or shows
' grid columns.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Text

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Recomputes the focused row in dependency order, so each step reads values the one before it
    ''' wrote. Example: rate 100, quantity 2 and a per-unit discount of 5 give a total discount of
    ''' 10 and a taxable value of 190. With CGST 9 and SGST 9 in the same state, that is 17.1 each
    ''' and a total of 224.2 plus cess.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' The row is treated as intra-state when the ribbon caption matches the company state; it
        ' gets CGST plus SGST and IGST is zeroed. Otherwise it gets IGST only.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        ' Val turns blank or non-numeric cells into 0, so a missing tax amount adds nothing to the
        ' total.
        Dim TaxableValue As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim TotalDiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim TotalTax = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalTax)
    End Sub

    ''' <summary>
    ''' Leaving a row recalculates it, then commits it so the computed cells are stored before focus
    ''' moves on.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Same recalculation as on row leave, so totals stay current while the user tabs between
    ''' cells.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button appends a row and opens the editor on the first visible column. Any
        ' other button removes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

        Else
            Dim invid As Integer
            ' A null or empty invoice code maps to 0, which marks the line as never saved.
            If IsDBNull(GridView1.GetFocusedRowCellValue(colInvoiceCode)) OrElse GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
                invid = 0
            Else
                invid = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If
            Dim del As New DeletedList With {
                                        .ItemID = GridView1.GetFocusedRowCellValue(colItem),
                                        .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
                                         .InvoicrID = invid
                                        }
            ' For an Integer, Nothing is 0, so only lines with a nonzero invoice code are queued
            ' for stock reversal.
            If del.InvoicrID <> Nothing Then
                iDeletedDictionary.Add(del)
            End If

            GridView1.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' Reads a named column from the focused row of the lookup editor's popup view. s is late-bound
    ''' and must expose Properties.View.
    ''' </summary>
    Public Function GetFromSearchLookup(s As Object, col As String)
        Dim gv As GridView = s.Properties.View
        Return gv.GetRowCellValue(gv.FocusedRowHandle, col)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' When validation fails, the editor is closed and nothing is filled in.
        If DxValidationProvider1.Validate Then
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)

            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                Dim expiryDate As Date = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))
                ' Compare returns 0 or more once the current time has reached the expiry date. A
                ' missing or unparseable date raises inside the Try and skips the warning.
                Dim c As Integer = Date.Compare(Now, expiryDate)
                If c >= 0 Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception
            End Try
            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Quantity starts at 1, and the tax-inclusive rate below depends on that.
            SetRowValue(GridView1, colQuantity, 1)
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then

                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If
            Try
                ' For tax-inclusive prices, tax is backed out using the IGST rate. The per-unit
                ' discount is added back so that LeaveOrEditvalueEvent can subtract it again.
                ' Example: price 118, discount 10, IGST 18 gives (118-10)/1.18 = 91.5254, and the
                ' rate is 10*1 + 91.5254 = 101.53 after rounding. If any lookup value fails to
                ' convert, the catch falls back to the raw selling price.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim newRate As Double = 0.0
                    Dim preTaxPrice As Double = 0.0

                    preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) _
                                    / ((1) + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                    newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)
                    SetRowValue(GridView1, col1rate, newRate)
                    Dim rateText As String = newRate.ToString()
                    alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString() + ". But now it is " + rateText)


                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try

            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' IGST column visibility chooses which tax rates are copied. The rates that do not
            ' apply are zeroed so the GST split in LeaveOrEditvalueEvent stays consistent.
            If colIGST.Visible Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                ' The string "0.00" converts to the number 0, so zero rates are stored as a
                ' literal 0 and not as the lookup's own value.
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

            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If
            ' Opening an editor on the third and then the first visible column, committing, and
            ' adding a row leaves a fresh blank row ready for the next item.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
        End If
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer
        ' Rows whose item shows "No Item" are removed whenever the row count changes.
        For i = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' Formatting is reapplied on each row-count change. DateTime columns get a long date
        ' format, and Double columns get two decimals plus a summed footer.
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

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the child form call, the business table is refilled for _CompanyCode so the lookup
        ' reflects the current records.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Same pattern for items: the item table is refilled for _CompanyCode after the add-item
        ' form call.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub

    Sub change()
        ' SpinEdit1 gives the count and ComboBoxEdit1 the unit: index 0 for days, 1 for months, 2
        ' for years. For example, index 1 with 3 sets DateEdit2 three months after DateEdit1. Any
        ' other index leaves DateEdit2 unchanged.
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select
    End Sub
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the due-date flyout. It focuses the spin editor and
        ' recomputes immediately.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If

    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            ' TextEdit3 receives TextEdit4's text wholesale, overwriting whatever was there.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub
    ''' <summary>
    ''' Every remaining grid line is queued alongside the lines removed earlier, so the whole
    ''' invoice's quantities go back into stock.
    ''' </summary>
    Sub deletinginventoryoperation()
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim del As New DeletedList With {
                                .ItemID = GridView1.GetRowCellValue(i, colItem),
                                 .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)
                                }
            iDeletedDictionary.Add(del)
        Next
        Dim db As New NewsDBMLDataContext
        For Each removedRow As DeletedList In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim qty As Double = removedRow.ItemQuantity
            ' The latest ledger entry, the one with the highest id, holds the running available
            ' quantity for the item. Items with no ledger history are skipped.
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault()
            If lastEntry IsNot Nothing Then
                Dim AvailableQty = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger
                With ledgerEntry
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' The new balance is the last balance plus the returned quantity; for example,
                    ' 20 available and 3 returned give 23.
                    .Available = Convert.ToDouble(AvailableQty) + qty
                    .Type = "Sale Item Return"
                    .Note = "<color=red>" + qty.ToString() + " Return (Delete Sale Invoice)"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                ' Each entry is submitted before the next lookup runs. An item queued twice
                ' therefore builds on the entry just inserted instead of on the stale balance.
                db.SubmitChanges()
            End If
        Next
    End Sub

    Sub deletingoperatin(totalamount As Double)

    End Sub


    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pins the item column to the left edge while checked, so it stays visible during
            ' horizontal scrolling.
            colItem.Fixed = Columns.FixedStyle.Left
        Else
            colItem.Fixed = Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            ' Pins the total column to the right edge while checked.
            colTotalAmt_.Fixed = Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Type and HSN/SAC are placed at visible positions 4 and 5 each time they are shown.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

End Class
