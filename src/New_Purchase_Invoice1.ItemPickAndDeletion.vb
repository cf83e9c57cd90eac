' Fills and manages the item rows of a purchase invoice grid and reverses the invoice's ledger
' effects when it is deleted. Picking an item in the search lookup copies that item's type,
' HSN/SAC, discount, rate and tax rates into the focused row, then commits it and opens a new row.
' Deleting a row queues its item, quantity and invoice code in iDeletedDictionary.
' deletinginventoryoperation later turns every queued entry and every grid row into inventory
' return entries, and deletingbusinessbalance posts a debit for the invoice total. The due date is
' recomputed from the invoice date, a count and a unit.
Imports System.Data.SqlClient
Imports System.IO
Imports JalteNix.GlobalModule
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            ' The row is filled only when the form's validation rules pass; otherwise the editor
            ' is closed and the user is asked to fill the data first.
            If DxValidationProvider1.Validate Then
                Dim ItemName As String = GridView1.GetFocusedRowCellDisplayText(colItem)
                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
                Try
                    ' Any failure to read or convert the expiry date is swallowed, so a missing
                    ' date never blocks picking the item; it only skips the warning.
                    If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                        Msg("W:Item Date expired")
                    End If
                Catch ex As Exception

                End Try

                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                ' Quantity starts at 1, so the tax-inclusive rate below is computed for a single
                ' unit.
                SetRowValue(GridView1, colQuantity, 1)


                If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                    SetRowValue(GridView1, col1discount, 0.0)
                Else : SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
                End If
                ' If anything in the tax-inclusive branch throws, the catch falls back to the raw
                ' purchase price, or 0 when it is blank.
                Try
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim preTaxPrice As Double = 0.0
                        Dim newRate As Double = 0
                        ' Strips IGST out of a tax-inclusive price, for example 118 with IGST 18
                        ' gives 118 / 1.18 = 100.
                        preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))
                        ' Rate is the pre-tax price plus discount times quantity, rounded to 2
                        ' places; with discount 0 and quantity 1 the price 100 stays 100.00.
                        newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + preTaxPrice), 2)
                        SetRowValue(GridView1, col1rate, newRate.ToString())
                        Dim rateText = newRate.ToString()
                        alert(Me, "Purchase value included", "This item current prise is " + GetFromSearchLookup(sender, "Purchase Price").ToString() + ". But now it is " + rateText)
                    Else
                        If Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                            SetRowValue(GridView1, col1rate, 0.0)
                        Else : SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                        End If

                    End If
                Catch ex As Exception
                    If Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                        SetRowValue(GridView1, col1rate, 0.0)
                    Else : SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                End Try

                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
                ' A visible IGST column selects the IGST case, so CGST and SGST are zeroed;
                ' otherwise IGST is zeroed and CGST and SGST are filled.
                If colIGST.Visible = True Then
                    If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then
                        SetRowValue(GridView1, colIGST, 0.0)
                    Else : SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    End If
                    SetRowValue(GridView1, colCGST, 0)
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colIGST, 0)
                    If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                        SetRowValue(GridView1, colCGST, 0.0)
                    Else : SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                    End If
                    If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                        SetRowValue(GridView1, colSGST, 0)
                    Else : SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                    End If

                End If
                If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                    SetRowValue(GridView1, colCESS, 0)
                Else : SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
                End If


                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                ' Opens the editor on the third visible column and then on the first, before
                ' committing the row and starting a new one for the next item.
                GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                Me.GridView1.ShowEditor()
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                Me.GridView1.ShowEditor()
                GridView1.UpdateCurrentRow()
                GridView1.AddNewRow()
            Else
                GridView1.HideEditor()
                Msg("Fill Data")
            End If

        Catch ex As Exception
            ' Errors are appended to log.txt under the Setting folder beside the executable, then
            ' a generic message is shown.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "New Purchase Invoice1  RepositoryItemSearchLookUpEdit1.EditValueChanged" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Rows whose item shows the placeholder text "No Item" are removed each time the row count
        ' changes.
        For i = 0 To GridView1.RowCount - 1 Step 1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next


        ' Formats are reapplied on every row count change: DateTime columns show a long date,
        ' Double columns show two decimals and a Sum footer.
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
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

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" button only adds a row and opens its first column for editing; every other
        ' button deletes the selected rows.
        If e.Button.Properties.Caption = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            Me.GridView1.ShowEditor()
            Exit Sub
        End If
        Dim invoiceCode As Integer

        ' A missing invoice code becomes 0.
        If (GridView1.GetFocusedRowCellValue(colInvoiceCode)) = Nothing Then
            invoiceCode = 0
        Else : invoiceCode = (GridView1.GetFocusedRowCellValue(colInvoiceCode))
        End If
        ' The item cell holds the item's numeric ID, while its display text is the item name.
        Dim del As New DeletedList() With {.ItemID = CInt(GridView1.GetFocusedRowCellValue(colItem)), .ItemQuantity = CInt(GridView1.GetFocusedRowCellValue(colQuantity)), .InvoicrID = invoiceCode}
        ' Because Nothing equals 0 for an Integer, only rows with a non-zero invoice code are
        ' queued for inventory reversal.
        If del.InvoicrID <> Nothing Then

            iDeletedDictionary.Add(del)


        End If

        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click


    End Sub


    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)
        ' Reloads the current company's businesses so the lookup includes any business added in
        ' the child form.
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    'due date calculate
    Public Sub change()
        ' Due date is the invoice date plus the spin count in days, months or years by combo
        ' index; for example, index 1 with count 2 adds two months. Any other index leaves the due
        ' date unchanged.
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
        ' Only the glyph button opens the flyout at the cursor, focuses the count and recalculates
        ' the due date.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub


    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ' Reloads the current company's items so the lookup includes any item added in the child
        ' form.
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Sub deletinginventoryoperation()
        Dim count As Integer = GridView1.DataRowCount - 1
        ' Every grid row is added to iDeletedDictionary as well, so entries queued earlier by row
        ' deletion are reversed along with the remaining rows.
        For i As Integer = 0 To count Step 1
            Dim del As New DeletedList() With {.ItemID = GridView1.GetRowCellValue(i, colItem), .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)}
            iDeletedDictionary.Add(del)
        Next
        Dim DB As New NewsDBMLDataContext
        For Each removedRow In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim quantity As Double = removedRow.ItemQuantity
            ' The newest ledger row for the item, by highest id, supplies the running available
            ' quantity; items without any ledger row are skipped.
            Dim getLast = (From i In DB.tblinventoryledgers Order By i.id Descending Where i.Item = Val(itemId) Select i).FirstOrDefault
            If getLast IsNot Nothing Then
                Dim prev_qty = getLast.Available
                Dim ledgerEntry As New tblinventoryledger
                With ledgerEntry

                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' New available quantity is the previous one minus the returned quantity, for
                    ' example 50 minus 5 gives 45.
                    .Available = Convert.ToDouble(prev_qty) - quantity
                    .Type = "Purchase Item Return"
                    .Note = "<color=red>" & quantity.ToString() & " Return (Delete Purchase Invoice)"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    DB.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                    ' Each entry is submitted on its own, so entries written before a failure stay
                    ' saved.
                    DB.SubmitChanges()
                End With
            End If
        Next
    End Sub


    Private Sub deletingbusinessbalance()
        Dim DB As New DataClasses1DataContext
        ' The newest balance row for the business in TextEdit2 within the current company gives
        ' the running closing balance; with no prior row nothing is posted.
        Dim getLast = (From i In DB.Business_Balance_Ledgers Order By i.id Descending Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Select i).FirstOrDefault
        If getLast IsNot Nothing Then
            Dim ledgerEntry As New Business_Balance_Ledger
            With ledgerEntry

                .Date = DateEdit1.DateTime
                .Type = "Purchase Invoice Deleted"
                .Note = GetTotal(colTotalAmt_).ToString() & " Debit added via deleted invoice"
                .Debit = GetTotal(colTotalAmt_)
                .Doc_No = (TextEdit1.Text)
                .Company_Code = _CompanyCode
                .Identy = Val(TextEdit2.EditValue)
                ' Closing balance drops by the invoice total, for example 1000 with a total of 250
                ' gives 750.
                .Closing_Balance = Convert.ToDouble(getLast.Closing_Balance) + (-GetTotal(colTotalAmt_))
                DB.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                DB.SubmitChanges()
            End With
        End If
    End Sub
End Class
