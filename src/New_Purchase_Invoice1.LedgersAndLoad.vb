' Records a purchase invoice's effects and prepares the invoice form. The purchase total goes to
' the business balance ledger, and each item's quantity goes to the inventory ledger. Both ledgers
' work the same way: a new row takes the latest row's running balance and adds this invoice's
' change to it. Loading the form styles the grid columns, sets up the item search lookup and, in
' edit mode, refills the form from a saved order. Leaving the item grid commits the row being
' edited.
Imports JalteNix.GlobalModule
Imports DevExpress.XtraGrid.Columns
Imports System.IO

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Writes nothing when GetTotal(colTotalAmt_) equals OldValue, or when the business has no
    ''' earlier ledger row for this company, because the new closing balance is built from that
    ''' latest row.
    ''' </summary>
    Public Sub Linq_Management_ForNew()
        Dim dc As New DataClasses1DataContext()
        If GetTotal(colTotalAmt_) <> OldValue Then
            Dim lastEntry = (From i In dc.Business_Balance_Ledgers
                    Where i.Identy = Val(TextEdit2.EditValue) _
                    And i.Company_Code = _CompanyCode
                    Order By i.id Descending
                    Select i).FirstOrDefault()
            If Not lastEntry Is Nothing Then
                Dim ledgerEntry As New Business_Balance_Ledger()
                With ledgerEntry
                    .[Date] = DateEdit1.DateTime
                    .Type = "Purchase Item"
                    .Note = GetTotal(colTotalAmt_).ToString & " Ruppes credit added"
                    ' In edit mode only the change is booked. With OldValue 1000 and a new total
                    ' of 800, Debit is 200; with a new total of 1200, Credit is 200.
                    If globamode = Mode.ChangeAttenstion Then
                        .Type = "Purchase Item Adjust"
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim Difference = OldValue - GetTotal(colTotalAmt_)
                            .Note = Difference.ToString & " Ruppes cleared from purchase"
                            .Debit = Difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim Difference = GetTotal(colTotalAmt_) - OldValue
                            .Note = Difference.ToString & " Ruppes added from sale"
                            .Credit = Difference
                        End If

                    End If


                    .Doc_No = TextEdit1.Text
                    .Company_Code = _CompanyCode


                    .Identy = Val(TextEdit2.EditValue)
                    ' A new invoice credits the whole total, so an entry's Credit or Debit is set
                    ' only in NewRow mode or when an edit changes the amount.
                    If globamode = Mode.NewRow Then
                        .Credit = GetTotal(colTotalAmt_)
                    End If

                    ' This is the default running balance, so a previous closing balance of 5000
                    ' and a total of 1200 give 6200. Edit mode replaces it below with the previous
                    ' balance plus or minus only the change, so 1000 to 800 gives 4800.
                    .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + GetTotal(colTotalAmt_)
                    If globamode = Mode.ChangeAttenstion Then
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim Difference = OldValue - GetTotal(colTotalAmt_)
                            .Closing_Balance = lastEntry.Closing_Balance + (-Difference)
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim Difference = GetTotal(colTotalAmt_) - OldValue
                            .Closing_Balance = lastEntry.Closing_Balance + Difference
                        End If
                    End If


                End With

                ' Both the insert and the submit happen only inside the two checks above.
                dc.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                dc.SubmitChanges()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Adds one inventory ledger row for each item line, with Available equal to the item's latest
    ''' Available plus the purchased quantity. For example, 10 on hand and 5 bought give 15. An item
    ''' with no earlier ledger row gets no entry.
    ''' </summary>
    Sub saveinventory()
        Dim dc As New NewsDBMLDataContext()
        For i As Integer = 0 To GridView1.DataRowCount - 1

            Dim ItemId = GridView1.GetRowCellValue(i, colItem)
            Dim ItemQty = GridView1.GetRowCellValue(i, colQuantity)


            ' Each row is submitted before the next query runs. So an item that appears twice
            ' builds on the entry just written, and a failure part way through keeps the rows
            ' already saved.
            Dim lastEntry = (From j In dc.tblinventoryledgers _
                     Where j.Item = Val(ItemId) _
                     Order By j.id Descending
                     Select j).FirstOrDefault()
            If Not lastEntry Is Nothing Then
                Dim Avaiable = lastEntry.Available


                Dim ledgerEntry As New tblinventoryledger()

                ledgerEntry.Purchased = Convert.ToDouble(ItemQty)

                ledgerEntry.Available = Convert.ToDouble(Avaiable) + Convert.ToDouble(ItemQty)
                ledgerEntry.Date = Now
                With ledgerEntry
                    ' The note starts with a gray color tag for display.
                    .Note = "<color=gray>" + Convert.ToDouble(ItemQty).ToString + " Item Purchased"
                    .Type = "Purchase"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(ItemId)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName

                End With

                dc.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                dc.SubmitChanges()


            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the Field value from the data-source row that matches the lookup's current
    ''' EditValue. If anything fails, such as the wrong sender type, no matching row, a missing
    ''' field or a value that won't convert, it returns an empty string instead of throwing.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookUp As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)

            Dim row As DataRowView = lookUp.Properties.GetDataSourceRowByKeyValue(lookUp.EditValue)

            LookUpColumn = row(Field)
        Catch ex As Exception
            LookUpColumn = ""
        End Try

    End Function

    Private Sub New_Purchase_Invoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try


            ' These columns are styled gray with a header image. Their captions come from the
            ' field name with underscores turned into dots, so "TotalAmt_" shows as "TotalAmt.".
            Dim computedColumns() As DevExpress.XtraGrid.Columns.GridColumn = New DevExpress.XtraGrid.Columns.GridColumn() {colTotalDiscount, _
            colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}

            For Each col As GridColumn In computedColumns
                col.AppearanceCell.ForeColor = Color.DarkGray
                col.Image = My.Resources.BuildingBlocksSaveHeader
                col.Caption = col.FieldName.ToString.Replace("_", ".")

            Next


            AddHandler GridControl1.Leave, Sub() wc()
            ' The hidden "Item" field carries the key. The visible fields are shown grouped by
            ' Type, with every group opened.
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True

            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Purchase Include Tax").Caption = "Include Tax"
            RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

            ' Edit mode fills the form from the saved order with the id EditRecordID. Both dates
            ' are reset to Now, not taken from the order.
            If globamode = Mode.ChangeAttenstion Then
                Dim sourceOrder As Purchase_Invoice_Order
                Dim dc As New DataClasses1DataContext()

                sourceOrder = (From i In dc.Purchase_Invoice_Orders
                       Where i.id = EditRecordID
                       Order By i.id Descending
                      Select i).FirstOrDefault()
                If Not sourceOrder Is Nothing Then

                    DateEdit1.DateTime = Now
                    DateEdit2.DateTime = Now

                    ' Vendor_Name is read as a number and matched against the business id within
                    ' the current company.
                    Dim vendor As linqBusiness = (From i In dc.linqBusinesses
                              Where i.id = Val(sourceOrder.Vendor_Name) And i.Company_Code = _CompanyCode
                              Order By i.id Descending
                              Select i).FirstOrDefault

                    If Not vendor Is Nothing Then
                        ' The vendor is chosen by its id (the lookup shows its name), and stays empty if it
                        ' is not found.
                        TextEdit2.EditValue = vendor.id
                    End If
                    TextEdit1.Text = sourceOrder.Order_ID
                    ReferenceTextEdit.Text = sourceOrder.Reference
                    AdvanceTextEdit.EditValue = sourceOrder.Advance
                    ' Loads the order's item lines into the grid's data set for this company and
                    ' record.
                    Purchase_Invoice_Order_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Purchase_Invoice_Order_List, _CompanyCode, EditRecordID)
                    txtGrandtot.EditValue = sourceOrder.Grand_Total

                    ' Set only after a saved order has actually been loaded.
                    flag = True
                End If
            End If
        Catch ex As Exception
            ' Appends the error message and the end of the stack trace to Setting\log.txt under
            ' the startup folder, then shows the full exception.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "New Purchase Invoice1  Load Event" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Shows the button's Tag text as a message.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Msg(BarButtonItem4.Tag)
    End Sub
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub wc()
        ' Setting focus again and moving to the first visible column ends any in-cell editing, so
        ' that UpdateCurrentRow posts the edited values.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
