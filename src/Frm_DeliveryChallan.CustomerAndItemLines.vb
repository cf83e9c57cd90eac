' Manages the customer and item lines of a delivery challan form. Choosing a customer fills the
' address fields, chooses between the IGST columns and the SGST/CGST columns, and stores the
' customer's GST details. Choosing an item fills a grid line with its rates, and leaving a row or
' column recalculates that line's amounts. Saving gives a new challan the next number.
' RibbonControl1.ApplicationDocumentCaption holds the customer's state for the line recalculation,
' and colIGST.Visible decides which rates a picked item receives, so the customer must be chosen
' before lines are entered. Saved lines that get deleted are collected in iDeletedDictionary.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        ' The Role and GST Tin values go into the button tags, which the two tag buttons later
        ' show. Each button is enabled only while its tag is non-empty.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")

        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If
        ' A customer in the company's own state gets SGST and CGST columns, and any other customer
        ' gets the IGST column. LeaveOrEditvalueEvent and the item handler depend on this same
        ' split.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True

            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' Writes the customer's GST Tin and Role into the current challan record so they are saved
        ' with it.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            ' The caption holds the customer's state, and LeaveOrEditvalueEvent compares it with
            ' _CompanyState. With no customer it is cleared, so any later recalculation takes the
            ' IGST branch.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")

        Else
            RibbonControl1.ApplicationDocumentCaption = ""


        End If

        ' The add/delete button panel is enabled only while a customer is chosen, so no lines can
        ' be added before the tax layout is known.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Moving focus to column 1 and back to column 0 fires FocusedColumnChanged twice. That
        ' runs LeaveOrEditvalueEvent and UpdateCurrentRow, so the cell being edited is committed
        ' before validation and saving.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate Then
            WaitStart()
            Try
            ' Only a new challan gets a number here, and an edited one keeps its own. If the
            ' company has no earlier challan, returnedEntity is Nothing and no number is set here.
            If globamode = Mode.NewRow Then

                Dim ctx As New DataClasses1DataContext
                Dim defaultQuery = ctx.Delivery_Challans
                Dim returnedEntity = (From i In defaultQuery Where i.Company_Code = _CompanyCode Or False Select i).OrderByDescending(Function(i) i.id).FirstOrDefault
                ' zeroPattern is a shared builder, so it is cleared first to stop zeros piling up
                ' over repeated saves.
                zeroPattern.Clear()
                For loopVariable As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next
                If (returnedEntity IsNot Nothing) Then
                    Dim num As String = returnedEntity.Challan_ID
                    ' Example: with prefix "DC" and _InvoiceLength 4, a last Challan_ID of
                    ' "DC0041" gives 41. The company's DeliveryChallnLast becomes 42 and the new
                    ' ID becomes "DC" plus "{0:0000}" of 42, which is "DC0042". A suffix that is
                    ' not numeric throws, and the Catch then shows the message and skips save.
                    Invoice_ID = Integer.Parse(num.Substring(_DeliveryChallanPrefix.Length))
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", Double.Parse(Invoice_ID.ToString) + 1)
                    SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Challan ID", _DeliveryChallanPrefix & String.Format("{0:" & zeroPattern.ToString & "}", (Double.Parse(Invoice_ID.ToString) + 1)))
                End If

            End If

            save("")
            Catch ex As Exception
                Msg(ex.Message)
            Finally
                WaitStop()
            End Try

        End If

    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Same commit step as in the save button: changing the focused column flushes pending
        ' edits before the tag is shown.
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
    ''' Recalculates the focused line. Example: rate 100, per-unit discount 5 and quantity 2 give a
    ''' total discount of 10 and a taxable value of 190. In the home state at 9% SGST and 9% CGST,
    ''' each amount is 17.1, and with CESS 0 the total is 224.2.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))

        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))

        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        ' The tax type that is not used is set to 0, so switching customers cannot leave an old
        ' amount in the total.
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

        Dim Taxable As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim tdiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim tax_Amt As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))

        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + tax_Amt)



    End Sub
    ''' <summary>
    ''' Recalculates, refits the columns and commits the row before focus leaves it, so each line is
    ''' stored with its computed amounts.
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
        ' The "new" button adds a row and opens the editor in the first visible column. Any other
        ' button deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then

            GridView1.AddNewRow()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle



            GridView1.FocusedColumn = GridView1.VisibleColumns(0)

            GridView1.ShowEditor()


        Else
            Dim challanId As Integer

            ' An empty invoice code means the line was never saved, and it is recorded as 0.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                challanId = 0
            Else
                challanId = (GridView1.GetFocusedRowCellValue(colInvoiceCode))
            End If
            Dim iDelete As New DeletedList
            iDelete.ItemID = GetRowValue(GridView1, colItem)
            iDelete.ItemQuantity = GetRowValue(GridView1, colQuantity)
            iDelete.ChallanID = challanId

            ' Only lines that already belong to a saved challan are put in iDeletedDictionary with
            ' their item and quantity. Unsaved lines are simply removed.
            If iDelete.ChallanID <> 0 Then
                iDeletedDictionary.Add(iDelete)
            End If

            GridView1.DeleteSelectedRows()
        End If



    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)
    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As RowCellClickEventArgs)


    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)
    End Sub
    ''' <summary>
    ''' Reads a column from the row that is focused in the popup view of the search lookup editor
    ''' that raised the event, which is the item the user picked. The call on s.Properties is
    ''' late-bound.
    ''' </summary>
    Public Function GetFromSearchLookup(s As Object, col As String) As Object
        Dim SearchLookupEditView As GridView = s.Properties.View
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = SearchLookupEditView
        Return SearchLookupEditView.GetRowCellValue(view.FocusedRowHandle, col)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' Validation fails when required header fields, such as the business, are empty. In that
        ' case the editor is closed and the line is not filled.
        If DxValidationProvider1.Validate Then

            Dim i As String = GridView1.GetFocusedRowCellDisplayText(colItem)


            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            Try
                ' A missing or unreadable expiry date throws in the conversion and is ignored, so
                ' only a parseable past date gives the warning.
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If

            Catch ex As Exception
            End Try

            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))

            ' Every newly picked item starts with quantity 1, and the rate calculation below
            ' depends on that.
            SetRowValue(GridView1, colQuantity, 1)


            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If
            Try
                ' For tax-inclusive prices, tax is taken out at the item's IGST rate and the
                ' discount is added back, because LeaveOrEditvalueEvent subtracts it again.
                ' Example: price 118, discount 10 and IGST 18 give (118-10)/1.18 = 91.525…, and
                ' the rate becomes 10*1 + 91.525… rounded to 101.53.
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim newRate As Double = 0.0
                    Dim preTaxPrice As Double = 0.0
                    preTaxPrice = (Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount))) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)

                    newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)
                    SetRowValue(GridView1, col1rate, newRate)
                    Dim rateText As String = newRate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & rateText)

                Else

                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

                End If
            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try


            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
            ' The visible columns, set when the customer was chosen, decide which rates are
            ' copied: the IGST rate alone, or CGST and SGST with IGST set to 0.
            If colIGST.Visible = True Then
                SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                ' A CGST value that is DBNull or zero is stored as 0.
                If IsDBNull(GetFromSearchLookup(sender, "CGST")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))

                End If

                If IsDBNull(GetFromSearchLookup(sender, "SGST")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If

            End If


            If IsDBNull(GetFromSearchLookup(sender, "CESS")) OrElse Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If

            ' Moving focus to column 2 and then column 0 fires the column-changed recalculation
            ' for the filled line. UpdateCurrentRow then commits it, and AddNewRow starts the next
            ' line.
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

    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel1.Click

    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        ' Rows whose item shows "No Item" are removed each time the row count changes.
        For i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next


        ' DateTime columns get a long date format. Double columns get two decimals and a footer
        ' sum, so the amount columns show totals.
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

    ''' <summary>
    ''' Opens the new-business form and then refills the Business table for the current company.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    ''' <summary>
    ''' Opens the new-item form and then refills the Item table for the current company.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)


    End Sub

    Private Sub RepositoryItemButtonEdit1_MouseHover(sender As Object, e As EventArgs)

    End Sub

    Private Sub WindowsUIButtonPanel3_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel3.ButtonClick

    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the SpinEdit1 count, in days, months or years for index 0,
    ''' 1 or 2. For example, index 1 with 3 gives three months later. Any other index leaves
    ''' DateEdit2 unchanged.
    ''' </summary>
    Sub change()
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
        ' Only the glyph button opens the period flyout. It focuses the spin editor and
        ' recalculates straight away, so DateEdit2 matches the values shown.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

End Class
