' Fills purchase order grid rows from a chosen item, lets the user set a per-unit or total
' discount on a row, and builds a due date from a start date plus a count. Picking an item in the
' grid's search lookup copies its type, HSN/SAC, discount, rate, description and tax percentages
' into the focused row, commits it and opens a new row. The row-count handler removes placeholder
' rows whose item shows "No Item" and reapplies date and number formats with footer sums. The
' discount flyout back-solves rate and the other discount field from the row's taxable value, then
' recomputes tax amounts and the row total. change() rebuilds the due date whenever the count or
' the unit selector changes.
Imports JalteNix.GlobalModule
Imports JalteNix.reports
Imports Purchase_Transactionbonrix

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set while the row-count handler deletes placeholder rows, so the RowCountChanged events
    ''' raised by those deletions do not start a nested sweep.
    ''' </summary>
    Private deletingNoItemRows As Boolean

    ''' <summary>
    ''' Runs when an item is picked in the grid's item lookup editor, and acts only when the form's
    ''' validation provider passes. Otherwise the pick is cleared and the user is told to fill in
    ''' the required data first.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            If DxValidationProvider1.Validate Then
                GridView1.GetFocusedRowCellDisplayText(colItem) 'Get current Row Value

                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

                Try
                    ' A missing or unreadable expiry date throws inside this inner Try and is
                    ' ignored, so only a readable date that is already past raises the warning.
                    If Now >= System.Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                        Msg("W:Item Date expired")
                    End If
                Catch ex As Exception

                End Try

                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                SetRowValue(GridView1, colQuantity, 1)
                ' An empty discount from the lookup becomes 0.0, so the discount times quantity
                ' step below always has a number to work with.
                If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                    SetRowValue(GridView1, col1discount, 0.0)
                Else
                    SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))

                End If

                Try
                    ' When the item's purchase price includes tax, the pre-tax price is worked
                    ' back using the IGST percentage, and discount times quantity is added on top.
                    ' If the flag or any value cannot be read, the Catch falls back to the plain
                    ' purchase price, or to 0.0 when that price is empty.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim preTaxPrice As Double = 0
                        Dim newRate As Double = 0
                        preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)
                        ' Quantity was set to 1 above, so for price 118, IGST 18 and discount 2
                        ' the pre-tax price is 118 / 1.18 = 100 and the rate is 100 + 2 × 1 =
                        ' 102.00.
                        newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + preTaxPrice), 2)
                        SetRowValue(GridView1, col1rate, newRate.ToString)
                        Dim rateText As String = newRate.ToString
                        alert(Me, "Purchase value included", "This item current prise is " + GetFromSearchLookup(sender, "Purchase Price").ToString + ". But now it is " + rateText)
                    ElseIf Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                        SetRowValue(GridView1, col1rate, 0.0)
                    Else
                        SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                Catch ex As Exception
                    If Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                        SetRowValue(GridView1, col1rate, 0.0)
                    Else
                        SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If

                End Try
                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
                ' With the IGST column visible, only IGST is copied from the item and CGST and
                ' SGST are zeroed. With it hidden, IGST is zeroed and CGST and SGST are copied, so
                ' a row carries one scheme or the other.
                If colIGST.Visible = True Then
                    If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then
                        SetRowValue(GridView1, colIGST, 0.0)
                    Else
                        SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    End If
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
                ' CESS is copied whichever tax columns are shown.
                If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                    SetRowValue(GridView1, colCESS, 0)
                Else
                    SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
                End If


                ' Focus goes to the third visible column and then back to the first, opening the
                ' editor each time. UpdateCurrentRow then commits the row before AddNewRow starts
                ' a fresh row for the next item.
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle

                GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                GridView1.ShowEditor()


                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                GridView1.ShowEditor()

                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()

            Else
                ' Clearing the item raises this event again; that pass finds it empty and stays quiet.
                If CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue IsNot Nothing Then
                    CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
                    Msg("Fill Data")
                End If
            End If

        Catch ex As Exception
            ' Failures are appended to log.txt in the Setting folder under the program's startup
            ' path, tagged with the handler's name, and a generic error message is shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order RepositoryItemSearchLookUpEdit1_EditValueChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        'we are Deleting the empty dummy rows here
        If Not deletingNoItemRows Then
            deletingNoItemRows = True
            Try
                ' Walks from the last row down, so deleting a row does not shift the indexes still
                ' to be visited.
                For RowIndex = GridView1.RowCount - 1 To 0 Step -1
                    If GridView1.GetRowCellDisplayText(RowIndex, colItem) = "No Item" Then
                        GridView1.DeleteRow(RowIndex)
                    End If
                Next
            Finally
                ' Clearing the flag in Finally means a failed deletion cannot leave later
                ' row-count changes skipping the sweep.
                deletingNoItemRows = False
            End Try
        End If
        'we are doing format of Date collum day and number in grid
        'we are doing format of Double collum and import devexpress summary
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            ' Columns are matched by the full name of their data type. Date columns show the day,
            ' month name, year and weekday.
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            ' Double columns show two decimals and get a footer sum. For example, 1234.5 shows as
            ' " 1,234.50" under a culture that groups thousands with commas.
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                'here we are Import devexpress summary
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button adds a row and puts the first visible column into edit mode. Any other
        ' button in the panel deletes the selected rows.
        If e.Button.Properties.Caption = "new" Then

            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()

        Else
            Dim Order_Id As Integer
            ' A row that has no order id yet is treated as order id 0.
            If GridView1.GetFocusedRowCellValue(ColOrder_Id).ToString = "" Then
                Order_Id = 0
            Else
                Order_Id = GridView1.GetFocusedRowCellValue(ColOrder_Id)
            End If

            Dim dList As New FrmNewPurchase_Order.DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .OrderID = Order_Id}
            ' For an Integer, Nothing equals 0, so only rows with a non-zero order id are recorded
            ' in iDeletedDictionary before the rows are removed from the grid.
            If dList.OrderID <> Nothing OrElse dList.OrderID <> 0 Then
                iDeletedDictionary.Add(dList)
            End If
            GridView1.DeleteSelectedRows()
        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Opens the new business form, then refills the Business table for the current company
        ' code so the picker can list the new entry.
        Child(New New_Business(Mode.NewRow, 1), False)

        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)

    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the spin count, in days, months or years for selector index
    ''' 0, 1 or 2, and leaves it unchanged for any other index. For example, a count of 30 at index
    ''' 0 gives DateEdit1 plus 30 days. Text that is not a number makes the conversion throw.
    ''' </summary>
    Public Sub change()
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
        ' The glyph button opens the term flyout at the cursor and focuses the count, then
        ' recomputes so the due date matches the current inputs.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)

    End Sub

    ''' <summary>
    ''' When the form first shows, it runs validation so required fields are marked, then stores the
    ''' result of GetTotal on the total-amount column in OldValue.
    ''' </summary>
    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order Show Event" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            ' Pins the item column to the left edge while the option is checked.
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            ' Pins the total-amount column to the right edge while the option is checked.
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then

            colType.Visible = True
            colhsn_sac.Visible = True

            ' Re-showing type and HSN/SAC places them at visible positions 4 and 5.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub
    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            ' Opens the discount flyout at the cursor. A failure is only logged, with no message
            ' shown.
            FlyoutPanel3.ShowBeakForm(Cursor.Position)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order RepBtnDiscount.ButtonClick" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Try
            ' Any exception in this handler is shown as a message, so text that is not a number
            ' leaves the grid unchanged and the flyout open.
            If TextEdit15.Text.ToString.Trim <> "" Then


                ' The focused column decides how the typed value is read. For the per-unit
                ' discount, rate = taxable value / quantity + discount and total discount =
                ' quantity × discount. With taxable 500, quantity 5 and discount 2, the rate
                ' becomes 102 and the total discount 10.
                If GridView1.FocusedColumn.FieldName = "1/Discount" Then 'HERE WE UNDERSTAND WHICH COLUMN USER IS ACCESING
                    ' A zero quantity skips the update and avoids dividing by zero.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        SetRowValue(GridView1, col1discount, Convert.ToDouble(TextEdit15.Text.ToString).ToString) 'ASSIGN VALUES TO GRID COLUMN
                        Dim unitRate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString
                        SetRowValue(GridView1, col1rate, unitRate)
                        Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                        SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    End If
                ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then

                    ' For a total discount, rate = (taxable value + total) / quantity and per-unit
                    ' discount = total / quantity, both rounded to 2 places. Taxable 500, total 10
                    ' and quantity 5 give rate 102 and discount 2.
                    If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                        SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2).ToString)

                        Dim rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1rate, rate)

                        Dim discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                        SetRowValue(GridView1, col1discount, discount)
                    End If

                End If

                'Calculate Tax
                Try
                    ' Each tax amount is taxable value × percent / 100, rounded to 2 places, so
                    ' 500 at 18% gives 90. A zero percent leaves the old amount in place, and a
                    ' failure only clears the input box.
                    If (Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)) <> "0" Then
                        SetRowValue(GridView1, colIGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                        SetRowValue(GridView1, colCGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colSGST)) <> "0" Then
                        SetRowValue(GridView1, colSGSTAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try
                Try
                    If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                        SetRowValue(GridView1, colCESSAmt_, Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100), 2))
                    End If
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try

                Try
                    ' The row total is the taxable value plus all four tax amounts, for example
                    ' 500 + 45 + 45 + 0 + 0 = 590.
                    Dim total As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                    SetRowValue(GridView1, colTotalAmt_, total)
                Catch ex As Exception
                    TextEdit15.Text = ""
                End Try


                ' The input is cleared and the flyout closed only after every update has run.
                TextEdit15.Text = ""
                FlyoutPanel3.HideBeakForm(True)
            Else
                ' Empty input keeps the flyout open and leaves the row unchanged.
                MessageBox.Show("Please Enter some value.")

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
