' Handles the purchase invoice form's grid, due date, lookup refresh and whole-invoice deletion.
' Removing a grid row records its item and quantity in iDeletedDictionary. When the form opens in
' delete mode, the Shown handler calls deletingoperatin. That adds every remaining grid row to the
' same list and posts stock-return entries to the inventory ledger. It then posts one or two debit
' entries to the business balance ledger and saves both invoice tables. Ledger balances are
' chained: each new entry takes the newest existing entry for the same key and adjusts its running
' figure.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.Utils
Imports System.IO

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Removes rows whose item shows as "No Item", then formats columns by data type. DateTime
    ''' columns show day, month name, year and weekday. Double columns get two decimals and a footer
    ''' Sum.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer
        For i = 0 To GridView1.RowCount - 1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next

        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            'Showing Format in Gridview and Summation in columns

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

    ''' <summary>
    ''' The "new" button starts a new row and opens the editor in the first visible column. Any
    ''' other button deletes the selected rows and first records the focused row's item and
    ''' quantity.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        If e.Button.Properties.Caption = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else


            Dim invoiceCode As Integer

            ' An empty invoice code becomes 0, so the row is never queued below.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                invoiceCode = 0
            Else
                invoiceCode = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If

            Dim removedRow As New DeletedList

            removedRow.ItemID = GridView1.GetFocusedRowCellValue(colItem)
            removedRow.ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity)
            removedRow.InvoicrID = invoiceCode

            ' Only rows that carry a nonzero invoice code are queued. Their quantities are
            ' reversed in the inventory ledger if the invoice is later deleted through
            ' deletinginventoryoperation.
            If removedRow.InvoicrID <> 0 Then
                iDeletedDictionary.Add(removedRow)
            End If

            GridView1.DeleteSelectedRows()

        End If

    End Sub


    ''' <summary>
    ''' Opens the business entry form, then refills the Business table for the current company so
    ''' the form's data picks up the change.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GlobalModule.Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, New System.Nullable(Of Integer)(CType(GlobalModule._CompanyCode, Integer)))
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the spin value, counted in days, months or years by
    ''' ComboBoxEdit1's index. For example, index 0 with 30 gives a date thirty days after
    ''' DateEdit1. Any other index leaves DateEdit2 unchanged. SpinEdit1.Text is converted
    ''' implicitly to the numeric argument.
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

    ''' <summary>
    ''' The ellipsis button opens the period flyout at the mouse, moves focus to the count and
    ''' recomputes the date straight away.
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then

            FlyoutPanel2.ShowBeakForm(Cursor.Position)

            SpinEdit1.Focus()
            change()
        End If

    End Sub

    ''' <summary>
    ''' Opens the new item form, then refills the company's Item table so the grid's item data is
    ''' reloaded.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        GlobalModule.Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, New System.Nullable(Of Integer)(CType(GlobalModule._CompanyCode, Integer)))
    End Sub

    ''' <summary>
    ''' Queues every data row still in the grid on top of rows deleted earlier, so the whole
    ''' invoice's quantities are reversed. For each queued row it appends one inventory ledger entry
    ''' per item occurrence.
    ''' </summary>
    Public Sub deletinginventoryoperation()


        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim queuedRow As New DeletedList
            queuedRow.ItemID = GridView1.GetRowCellValue(i, colItem)
            queuedRow.ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)
            iDeletedDictionary.Add(queuedRow)
        Next

        Dim db As New NewsDBMLDataContext
        For Each removedRow As DeletedList In iDeletedDictionary
            Dim itemId As Integer = removedRow.ItemID
            Dim qty As Double = removedRow.ItemQuantity
            ' Only the newest ledger entry per item, by highest id, matters. Its Available value
            ' is the running stock the new entry continues from.
            Dim lastEntry As tblinventoryledger = (From i As tblinventoryledger In db.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            ' Items with no ledger history are skipped, so no return entry is written for them.
            If lastEntry IsNot Nothing Then
                Dim available As Nullable(Of Double) = (lastEntry.Available)
                Dim ledgerEntry As New tblinventoryledger
                ledgerEntry.Date = Now
                ledgerEntry.Doc_No = TextEdit1.Text
                ledgerEntry.Item = Val(itemId)
                ' Running stock drops by the returned quantity. For example, Available 50 with qty
                ' 8 gives 42.
                ledgerEntry.Available = Convert.ToDouble(available) - qty
                ledgerEntry.Type = "Purchase Item Return"
                ledgerEntry.Note = "<color=red>" & qty.ToString & " Return (Delete Purchase Invoice)"
                ledgerEntry.Counter_Name = GlobalModule.GblCounterName
                ledgerEntry.User_ID = GlobalModule._UserName
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                ' Submitting inside the loop makes a later queue entry for the same item read this
                ' new row as its newest entry. Reductions therefore stack.
                db.SubmitChanges()
            End If
        Next


    End Sub


    ''' <summary>
    ''' Posts the deleted invoice's total as a debit against the business in TextEdit2 for the
    ''' current company. Nothing is written if that business has no earlier balance entry.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim db As New DataClasses1DataContext
        Dim lastEntry As Business_Balance_Ledger = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = GlobalModule._CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If lastEntry IsNot Nothing Then
            Dim ledgerEntry As New Business_Balance_Ledger
            ledgerEntry.Date = DateEdit1.DateTime
            ledgerEntry.Type = "Purchase Invoice Deleted"
            ledgerEntry.Note = GetTotal(colTotalAmt_).ToString & " Debit added via deleted invoice"
            ledgerEntry.Debit = GetTotal(colTotalAmt_)
            ledgerEntry.Doc_No = TextEdit1.Text
            ledgerEntry.Company_Code = GlobalModule._CompanyCode
            ledgerEntry.Identy = Val(TextEdit2.EditValue)
            ' The closing balance falls by the grid total. For example, previous closing 5000 and
            ' total 1200 give 3800.
            ledgerEntry.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + (-GetTotal(colTotalAmt_))
            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            db.SubmitChanges()
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole deletion behind the wait indicator: inventory first, then the business
    ''' balance, then an optional refund entry, then the saves. The form closes only if no exception
    ''' leaves the outer Try.
    ''' </summary>
    Public Sub deletingoperatin(ByVal totalamount As Double)
        GlobalModule.WaitStart()
        Try
            deletinginventoryoperation()
            deletingbusinessbalance()
            If GlobalModule.Question("Dear sir, If you're sure this person had given you money, then may i add debit to him?") = True Then
                Dim db As New DataClasses1DataContext
                ' This query runs after deletingbusinessbalance has submitted, so it finds that
                ' new entry. The refund chains from it: 5000 - 1200 - 1200 = 2600.
                Dim lastEntry As Business_Balance_Ledger = (From i As Business_Balance_Ledger In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = GlobalModule._CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If lastEntry IsNot Nothing Then
                    Dim ledgerEntry As New Business_Balance_Ledger
                    ledgerEntry.Date = DateEdit1.DateTime
                    ledgerEntry.Type = "Payment Get Back"
                    ledgerEntry.Note = totalamount.ToString & " Rupees get back"
                    ledgerEntry.Debit = totalamount
                    ledgerEntry.Doc_No = TextEdit1.Text
                    ledgerEntry.Company_Code = GlobalModule._CompanyCode
                    ledgerEntry.Identy = Val(TextEdit2.EditValue)
                    ledgerEntry.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + -totalamount
                    db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                    db.SubmitChanges()
                End If
            End If
            ' The invoice header and item list are saved in separate Try blocks. A failure in one
            ' is reported and does not stop the other from being saved.
            Try
                Validate()
                PurchaseInvoiceBindingSource.EndEdit()
                Me.Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)

            Catch ex As Exception

                GlobalModule.ErrorMessage(ex)
            End Try


            Try
                Validate()
                PurchaseInvoiceItemListBindingSource.EndEdit()
                Me.Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)
            Catch ex As Exception

                GlobalModule.ErrorMessage(ex)
            End Try

        Finally
            ' Stops the wait indicator even when a ledger step throws. The exception then reaches
            ' the Shown handler, and Me.Close is skipped.
            GlobalModule.WaitStop()
        End Try
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validates the inputs, then captures the grid total in OldValue before any editing. In delete
    ''' mode the user must confirm. Confirming warns that ledgers will be posted back and then runs
    ''' the deletion with that captured total. Declining closes the form.
    ''' </summary>
    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
            If globamode = Mode.DeleteRow Then
                If GlobalModule.Question("Are you sure want to delete invoice?") Then
                    Msg("W:Keep in mind that associated ledger in business balance and inventory will be post back directly.")
                    deletingoperatin(OldValue)
                Else
                    Me.Close()
                End If
            End If


        Catch ex As Exception
            ' Failures are appended to Setting\log.txt under the startup path with the message and
            ' the tail of the stack trace. The user sees only a short error message.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice Show" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try

    End Sub


    ''' <summary>
    ''' Pins the item column to the left edge while checked.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Pins the total amount column to the right edge while checked.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Shows the type and HSN/SAC columns at visible positions 4 and 5 when checked, and hides both
    ''' when unchecked.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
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
    ''' Opens the discount flyout at the mouse. Any failure is written to the log file without
    ''' showing the user a message.
    ''' </summary>
    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            FlyoutPanel3.ShowBeakForm(Cursor.Position)
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice RepBtnDiscount.ButtonClick" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

End Class
