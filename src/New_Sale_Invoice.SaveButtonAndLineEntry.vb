' Handles the sale-invoice form's save command and the editing of its item grid. On save, the
' current cell edit is committed and validation runs. A new invoice then gets the next number
' after the company's latest one, and inventory and the invoice are saved in a fixed order.
' Picking an item from the search lookup fills that row's price, discount and tax rates.
' LeaveOrEditvalueEvent recomputes the row's discount, taxable value, tax amounts and total
' whenever focus leaves a row or changes column. Other handlers delete rows, open forms for adding
' businesses and items, and compute a due date from a base date plus a count of days, months or
' years.
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Moving focus to another column and then back to the first one closes the open cell
        ' editor, which commits its value. It also raises FocusedColumnChanged, so the focused
        ' row's totals are recomputed before validation and saving.
        GridView1.FocusedColumn = GridView1.VisibleColumns(GridView1.VisibleColumns.Count - 2)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate = True Then
            WaitStart()

            ' An invoice number is assigned only for a new invoice. If the company has no earlier
            ' invoice, nothing is assigned here and the bound field keeps its current value.
            If globamode = Mode.NewRow Then


                Dim saleInvoices As System.Data.Linq.Table(Of Sale_Invoice) = (New DataClasses1DataContext).Sale_Invoices

                ' The company's invoice with the highest id is taken as the last one, so numbering
                ' follows insertion order rather than the text of Invoice_ID.
                Dim lastInvoice As Sale_Invoice = (From i In saleInvoices Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault


                ' Builds a format mask of _InvoiceLength zeros, so the numeric part is left-padded
                ' to that width.
                zeroPattern.Clear()
                For z As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next


                If lastInvoice IsNot Nothing Then


                    Dim lastSale As String = lastInvoice.Invoice_ID

                    ' Strips the prefix and keeps only the numeric tail as text.
                    Invoice_ID = lastSale.Substring(_NewSalePrefix.Length)

                    ' In VB, adding a number to a String converts the string to a number. So a
                    ' tail of "0041" becomes 42, and with a length of 4 the new Invoice ID is the
                    ' prefix followed by "0042".
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1))

                End If

            End If


            ' Inventory is adjusted before Linq_Management_ForNew and save run. Edit mode takes a
            ' separate inventory path from new invoices.
            If globamode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If

            Linq_Management_ForNew()

            save("")

            WaitStop()

        End If

    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Reassigning the focused row and moving between columns 1 and 0 forces any open cell edit
        ' to commit before the message shows the button's Tag.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick


        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub



    ''' <summary>
    ''' Recomputes one row's amounts from its rate, quantity, per-unit discount and tax percentages.
    ''' For example, rate 100, quantity 2, discount 5 and in-state SGST 9, CGST 9, CESS 1 give:
    ''' discount 10, taxable 190, SGST 17.1, CGST 17.1, IGST 0, CESS 1.9, total 226.1.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))


        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))

        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        ' The sale counts as in-state when the ribbon's document caption equals the company's
        ' state. In that case SGST and CGST apply; otherwise only IGST applies. The other tax
        ' amounts are zeroed so a row that changes sides keeps no stale amounts.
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

        Dim TotalTaxableValues = Val(GetRowValue(GridView1, colTaxableValues))
        Dim TotalTotalDiscount = Val(GetRowValue(GridView1, colTotalDiscount))

        ' Val treats blank or non-numeric cells as 0, so a missing tax amount does not stop the
        ' total from being computed.
        Dim TotalAmt_ = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))

        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + TotalAmt_)

    End Sub

    ''' <summary>
    ''' Recomputes and commits the row before focus leaves it, so each stored row carries current
    ''' totals.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow

        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' The panel button's Tag tells adding apart from deleting. Any tag other than "new"
        ' deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else

            Dim invoiceCodeID As Integer

            ' A blank invoice code becomes 0. Only rows with a nonzero code are recorded in
            ' iDeletedDictionary (item, quantity and code), so newly added, unsaved rows are
            ' dropped without a record.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString() = "" Then
                invoiceCodeID = 0
            Else
                invoiceCodeID = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If


            Dim DeletedListModel As New DeletedList With {
                .ItemID = GridView1.GetFocusedRowCellValue(colItem),
                .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity),
                .InvoicrID = invoiceCodeID}

            If Not DeletedListModel.InvoicrID = 0 Then
                iDeletedDictionary.Add(DeletedListModel)
            End If

            GridView1.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' Reads a column from the row focused in the lookup's popup view, which is the item just
    ''' picked. The access through s is late-bound, so s must be a search lookup editor.
    ''' </summary>
    Function GetFromSearchLookup(s As Object, col As String)
        Dim view As GridView = CType(s.Properties.View, GridView)
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' The row is filled only when the form validates. Otherwise the editor is closed and a
        ' message is shown.
        If DxValidationProvider1.Validate() = True Then

            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)

            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            Try

                Dim nowdate As Date = Now


                ' A missing or unparseable ExpireDate raises an exception, which is ignored. The
                ' expiry warning shows only when the date parses and has passed.
                Dim expiryDate As Date = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))
                If nowdate >= expiryDate Then
                    Msg("W:Keep in mind that item date has been expired!"
                            )
                End If
            Catch ex As Exception

            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))

            SetRowValue(GridView1, colQuantity, 1)
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.00)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount")
                )
            End If

            Try

                ' When the selling price includes tax, the discount is taken off and IGST is
                ' stripped out. For example, price 118, discount 10 and IGST 18 give (118-10)/1.18
                ' = 91.53. Discount times quantity (10 x 1) is then added back, giving a rate of
                ' 101.53. Any error in this step, such as a missing flag or IGST, falls back to
                ' the plain selling price.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then

                    Dim newRate As Double = 0.0
                    Dim preTaxPrice As Double = 0.0

                    preTaxPrice = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                    newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + preTaxPrice), 2)

                    SetRowValue(GridView1, col1rate, newRate)
                    Dim rateText = newRate.ToString

                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)

                Else

                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price")
                            )

                End If

            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description")
                       )
            ' The visibility of the IGST column decides whether the row gets the inter-state rate
            ' or the CGST/SGST pair. The unused side is set to 0.
            If colIGST.Visible = True Then


                If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then
                    SetRowValue(GridView1, colIGST, 0.00)
                Else
                    SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                End If
                SetRowValue(GridView1, colCGST, 0)

                SetRowValue(GridView1, colSGST, 0)


            Else

                SetRowValue(GridView1, colIGST, 0)


                If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.00)
                Else

                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST")
                            )
                End If


                If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)

                Else

                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST")
                            )
                End If

            End If


            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else

                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS")
                        )
            End If


            ' Visiting column 2 and then column 0 raises FocusedColumnChanged, which recomputes
            ' the totals. The row is then committed and a new empty row is started for the next
            ' item.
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
            Msg("Business Name not available"
                    )

        End If
    End Sub


    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel1.Click

    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged

        ' Rows whose item displays as "No Item" are removed whenever the row count changes.
        For row As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellDisplayText(row, colItem) = "No Item" Then
                GridView1.DeleteRow(row)
            End If
        Next


        ' Formatting is chosen by each column's data type. Date columns show the full date with
        ' the weekday, and Double columns show two decimals with a summed footer.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            If column.ColumnType.ToString() = "System.DateTime" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If column.ColumnType.ToString() = "System.Double" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Opens the form for adding a business, then refills the company's Business table so the
        ' lookup's data is reloaded.
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' Opens the form for adding an item, then refills the company's Item table used by the
        ' item lookup.
        Child(New Add_New_Item(Mode.NewRow, -1), False)

        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub


    ''' <summary>
    ''' DateEdit2 is derived from DateEdit1 plus the spin value, with the unit chosen by the combo
    ''' index: 0 days, 1 months, 2 years. For example, index 1 with a spin value of 3 gives a date
    ''' three months after DateEdit1. Any other index leaves DateEdit2 unchanged.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex


            Case Is = 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)

            Case Is = 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)


            Case Is = 2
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
        ' Only the glyph button opens the flyout at the cursor. It also focuses the spin editor
        ' and refreshes the derived date.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then

            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()

        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        ' The glyph button overwrites TextEdit3 with the text of TextEdit4 and confirms with an
        ' alert.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address."
                       )
        End If

    End Sub

    Private Sub BarEditItem1_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
