' Saves a sale invoice when the save button is pressed: the handler validates the form, numbers
' new invoices, writes stock rows to the inventory ledger and a balance row to the business
' balance ledger, then calls save. New invoices go through saveinventory; edited ones go through
' Saveinventoryfor_edit_time, which posts only what changed. Each ledger row carries its running
' value forward from the latest existing row, found by highest id. Inventory rows use the item,
' and balance rows use the Identy and company. The document-number format depends on zeroPattern
' and Invoice_ID, which the save handler sets before calling these methods.
Imports JalteNix.GlobalModule
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports JalteNix.GlobalDB
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "New Save Delete Edit Undo Todo"

    ''' <summary>
    ''' Appends one business balance row for the party in TextEdit2. In new mode with a total of 500
    ''' and a previous closing balance of 1200, this gives Debit 500 and Closing_Balance 700. In
    ''' update mode with OldValue 500 and a new total of 300, this gives Credit 200 and
    ''' Closing_Balance 1400.
    ''' </summary>
    Public Sub Linq_Management_ForNew()

        Dim context As New DataClasses1DataContext

        ' If the grid total equals OldValue, no balance row is written at all.
        If GetTotal(colTotalAmt_) = OldValue Then

        Else

            ' Only this row's Closing_Balance is used. If the party has no earlier row in this
            ' company, nothing is posted.
            Dim lastEntry As Business_Balance_Ledger = (From i In context.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim ledgerEntry As New Business_Balance_Ledger
                With ledgerEntry
                    .Date = DateEdit1.DateTime
                    .Type = "Sale Item "
                    .Note = GetTotal(colTotalAmt_).ToString + " Ruppes debit added"
                    ' When editing, only the change from OldValue is posted, so Type and Note are
                    ' replaced and either Credit or Debit holds the difference.
                    If globamode = Mode.UpdateRow Then
                        .Type = "Sale Item Adjust"
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference = OldValue - GetTotal(colTotalAmt_)
                            .Note = difference.ToString + " Ruppes cleared from sale"
                            .Credit = difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim difference = GetTotal(colTotalAmt_) - OldValue
                            .Note = difference.ToString + " Ruppes added from sale"
                            .Debit = difference
                        End If
                    End If
                    ' When Invoice_ID is 0, the document number typed in TextEdit1 is used as is.
                    If Invoice_ID = 0 Then
                        .Doc_No = TextEdit1.Text
                    Else
                        ' zeroPattern is a string of zeros used as the format mask. With zeroPattern = "00000" and
                        ' Invoice_ID 41, this gives the prefix plus "00042", the same number the
                        ' save handler stores on the invoice.
                        .Doc_No = _NewSalePrefix + String.Format("{0:" + zeroPattern.ToString + "}", CDbl(Invoice_ID.ToString) + 1)
                    End If
                    .Company_Code = _CompanyCode
                    .Identy = Val(TextEdit2.EditValue)
                    If globamode <> Mode.UpdateRow Then
                        .Debit = GetTotal(colTotalAmt_)
                    End If
                    ' In new mode the full total reduces the balance. In update mode the block
                    ' below replaces this value with one based on the difference.
                    .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + (-GetTotal(colTotalAmt_))
                    If globamode = Mode.UpdateRow Then
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference = OldValue - GetTotal(colTotalAmt_)
                            .Closing_Balance = lastEntry.Closing_Balance + difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim difference = GetTotal(colTotalAmt_) - OldValue
                            .Closing_Balance = lastEntry.Closing_Balance + (-difference)
                        End If
                    End If

                End With

                context.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                context.SubmitChanges()

            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Updates stock after an invoice edit in two passes. First, each item in iDeletedDictionary
    ''' gets a return row that adds its quantity back. Second, each grid row is compared with its
    ''' last quantity. For example, last 5 and now 3 adds 2 back to Available, while last 5 and now
    ''' 8 records Sold 3 and subtracts 3.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()

        Dim _NewsDBMLDataContext As New NewsDBMLDataContext

        For Each row As DeletedList In iDeletedDictionary

            Dim itemId = row.ItemID
            Dim quantity = row.ItemQuantity

            ' Items with no earlier inventory ledger row get no entry.
            Dim lastinventoryledgerrecord As tblinventoryledger = (From i In _NewsDBMLDataContext.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault

            If lastinventoryledgerrecord IsNot Nothing Then

                Dim previousAvailable = lastinventoryledgerrecord.Available
                Dim inventoryledgerrecord As New tblinventoryledger '' instance of inventoryledger and assignment of values
                With inventoryledgerrecord
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    .Available = (Convert.ToDouble(previousAvailable) + quantity)
                    .Type = "Sale Item Return"
                    .Note = "<color=red>" & quantity.ToString & " Item returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName

                End With

                _NewsDBMLDataContext.tblinventoryledgers.InsertOnSubmit(inventoryledgerrecord)

                ' Submitting inside the loop lets the next lookup for the same item find this new
                ' row as the latest one.
                _NewsDBMLDataContext.SubmitChanges()
            End If

        Next


        For rowIndex As Integer = 0 To GridView1.DataRowCount - 1

            Dim itemCode As Integer = GridView1.GetRowCellValue(rowIndex, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(rowIndex, colQuantity)

            Dim lastinventoryledgerrecord As tblinventoryledger = (From i In _NewsDBMLDataContext.tblinventoryledgers Where i.Item = Val(itemCode) Order By i.id Descending Select i).FirstOrDefault
            ' A DBNull last quantity is compared as -1, so rows added during the edit still pass
            ' this test. Rows whose quantity has not changed are skipped.
            If lastinventoryledgerrecord IsNot Nothing And GridView1.GetRowCellValue(rowIndex, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)), -1, GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then

                Dim previousAvailable = lastinventoryledgerrecord.Available
                Dim inventoryledgerrecord As New tblinventoryledger '' instance of inventoryledger and assignment of values
                ' No last quantity means the row was added in this edit, so its whole quantity is
                ' recorded as sold.
                If IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                    inventoryledgerrecord.Date = Now
                    inventoryledgerrecord.Doc_No = TextEdit1.Text
                    inventoryledgerrecord.Item = Val(itemCode)
                    inventoryledgerrecord.Type = "Sale Item Again"
                    inventoryledgerrecord.Available = (Convert.ToDouble(previousAvailable) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)))
                    inventoryledgerrecord.Type = "Sale Item"
                    inventoryledgerrecord.Sold = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))
                    inventoryledgerrecord.Note = "<color=gray>" & GridView1.GetRowCellValue(rowIndex, colQuantity).ToString & " Item Sale From Edit Invoice"
                    inventoryledgerrecord.Counter_Name = GblCounterName
                    inventoryledgerrecord.User_ID = _UserName
                Else
                    With inventoryledgerrecord
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemCode)
                        ' A lower quantity returns the difference to stock. Otherwise the extra
                        ' quantity is recorded as sold.
                        If GridView1.GetRowCellValue(rowIndex, colQuantity) < GridView1.GetRowCellValue(rowIndex, colLastQuantity) Then
                            .Type = "Sale Item Returned"
                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)))).ToString & "Item Returned"
                            .Available = Convert.ToDouble(previousAvailable) + Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - GridView1.GetRowCellValue(rowIndex, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            .Type = "Sale Item"
                            .Sold = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity)))
                            .Note = "<color=gray>" & inventoryledgerrecord.Sold.ToString & " Item sale from Edit"
                            .Available = Convert.ToDouble(previousAvailable) - Convert.ToDouble(inventoryledgerrecord.Sold)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End With
                End If

                _NewsDBMLDataContext.tblinventoryledgers.InsertOnSubmit(inventoryledgerrecord)

                ' As in the first pass, submitting per row keeps Available chained correctly when
                ' an item appears on more than one grid row.
                _NewsDBMLDataContext.SubmitChanges()
            End If

        Next
    End Sub

    ''' <summary>
    ''' Posts stock for a new invoice, one Sale row per grid line. For example, with 20 available
    ''' and 3 sold, the row records Sold 3 and Available 17.
    ''' </summary>
    Public Sub saveinventory()

        Dim _NewsDBMLDataContext As New NewsDBMLDataContext

        For rowIndex As Integer = 0 To GridView1.DataRowCount - 1

            Dim itemCode As Integer = GridView1.GetRowCellValue(rowIndex, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(rowIndex, colQuantity)

            Dim lastinventoryledgerrecord As tblinventoryledger = (From i In _NewsDBMLDataContext.tblinventoryledgers Where i.Item = Val(itemCode) Order By i.id Descending Select i).FirstOrDefault
            If lastinventoryledgerrecord IsNot Nothing Then

                Dim previousAvailable = lastinventoryledgerrecord.Available
                Dim inventoryledgerrecord As New tblinventoryledger '' instance of transction_voucher and assignment of values
                With inventoryledgerrecord
                    .Sold = Convert.ToDouble(quantity)
                    .Available = (Convert.ToDouble(previousAvailable) - Convert.ToDouble(quantity))
                    .Date = Now
                    .Note = ("<color=gray>") & Convert.ToDouble(quantity).ToString & " Item Sold"
                    .Type = "Sale"
                    If Invoice_ID = 0 Then
                        .Doc_No = TextEdit1.Text
                    Else
                        ' This builds the same document number that Linq_Management_ForNew writes
                        ' to the balance ledger, so the two ledgers can be matched.
                        .Doc_No = _NewSalePrefix + String.Format("{0:" + zeroPattern.ToString + "}", CDbl(Invoice_ID.ToString) + 1)
                    End If

                    .Item = Val(itemCode)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With

                _NewsDBMLDataContext.tblinventoryledgers.InsertOnSubmit(inventoryledgerrecord)

                ' Submitting per row means a later grid line for the same item subtracts from the
                ' stock this line just left.
                _NewsDBMLDataContext.SubmitChanges()
            End If

        Next
    End Sub

    ''' <summary>
    ''' Save sequence: validate, number the invoice if it is new, post inventory, post balance, then
    ''' save.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus between the first two visible columns closes any open cell editor, so its
        ' value is in the row before validation and totals run.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate Then
            WaitStart()

            If globamode = Mode.NewRow Then
                Dim context As New DataClasses1DataContext

                Dim lastInvoicerecord As Sale_Invoice = (From i In context.Sale_Invoices Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault

                ' This builds a mask of _InvoiceLength zeros that later formats the numeric part
                ' of invoice numbers.
                For i = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next

                If lastInvoicerecord IsNot Nothing Then
                    '''''''''''''---------------- for unique Invoice No

                    Dim lastInvoiceId = lastInvoicerecord.Invoice_ID

                    ' The prefix is stripped and the rest parsed as the number. For example, with
                    ' prefix "SI", "SI00041" gives 41. CInt throws if the remainder is not
                    ' numeric.
                    Invoice_ID = CInt(lastInvoiceId.Substring(_NewSalePrefix.Length))

                    ' The next number (Invoice_ID + 1) is stored on both the company row and the
                    ' invoice being saved.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", CDbl(Invoice_ID.ToString) + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix + String.Format("{0:" + zeroPattern.ToString + "}", CDbl(Invoice_ID.ToString) + 1))
                Else
                End If
            End If

            ' Inventory is posted before the balance ledger, and both are posted before save("").
            ' Linq_Management_ForNew still reads globamode and OldValue as they were when this
            ' handler started.
            If globamode = Mode.UpdateRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If

            Linq_Management_ForNew()

            save("")
            WaitStop()

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' This uses the same focus shift as the save handler to commit the cell being edited, then
    ''' shows the message held in the button's Tag.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GlobalModule.Msg(BarButtonItem3.Tag)
    End Sub

    ''' <summary>
    ''' This uses the same editor commit as above, then shows the message stored in this button's
    ''' Tag.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle

        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GlobalModule.Msg(BarButtonItem2.Tag)
    End Sub

#End Region
End Class
