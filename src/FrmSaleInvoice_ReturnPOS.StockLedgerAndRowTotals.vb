' Keeps an item stock ledger in step with a sale-return invoice and recalculates each grid line's
' discount, tax and total amounts. Each ledger method reads the newest tblinventoryledger row for
' an item (highest id), derives a new Available balance from it and appends a fresh row. That row
' is stamped with the document number from TextEdit5, the counter name and the user. Returns add
' to stock and record a negative Sold; removals subtract from stock and record a positive Sold.
' Load setup styles the computed columns and wires the grid's Leave event to commit the current
' row.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Used when saving an edited return. It first reverses stock for the removed lines queued in
    ''' iDeletedDictionary, then posts only the difference for lines whose quantity changed.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim db As New NewsDBMLDataContext
        Dim removedRow As DeletedList
        ' Each queued removed line takes its quantity back off stock, undoing the return it had
        ' recorded, and Sold carries the positive quantity. Items with no ledger row yet are
        ' skipped.
        For Each removedRow In Me.iDeletedDictionary
            Dim ItemID = removedRow.ItemID
            Dim ItemQuatity = removedRow.ItemQuantity
            Dim lastEntry = (From i1 In db.tblinventoryledgers Where i1.Item = Val(ItemID) Order By i1.id Descending Select i1).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim Available As Double? = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger With {
                    .Date = Now,
                    .Doc_No = TextEdit5.Text,
                    .Item = Val(ItemID),
                    .Available = Available - ItemQuatity,
                    .Type = "Sale Item Return Deleted",
                    .Note = "<color=red>" & ItemQuatity.ToString & " Item Returned",
                    .Counter_Name = GblCounterName,
                    .User_ID = _UserName,
                    .Sold = ItemQuatity
                }
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                ' Submitting after each entry means a later lookup of the same item in this method
                ' reads the balance just written, so entries for one item chain: Available 10,
                ' then removing 3 and 2 gives 7 and then 5.
                db.SubmitChanges()
            End If
        Next

        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim ItemID As Integer = GridView1.GetRowCellValue(i, Me.colItem)
            Dim ItemQuantity As Double = GridView1.GetRowCellValue(i, Me.colQuantity)
            Dim lastEntry = (From i2 In db.tblinventoryledgers Where i2.Item = Val(ItemID) Order By i2.id Descending Select i2).FirstOrDefault
            ' A null last quantity is compared as -1, so a line added during the edit counts as
            ' changed for any non-negative quantity. A line whose quantity equals its saved value
            ' writes nothing.
            If lastEntry IsNot Nothing And GridView1.GetRowCellValue(i, Me.colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(i, Me.colLastQuantity)), -1, GridView1.GetRowCellValue(i, Me.colLastQuantity)) Then
                Dim AvaStock = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger
                ' With no saved quantity, the whole quantity is treated as a new return: Available
                ' 10 and quantity 4 give Available 14 and Sold -4.
                If IsDBNull(GridView1.GetRowCellValue(i, Me.colLastQuantity)) Then
                    ledgerEntry.Date = Now
                    ledgerEntry.Doc_No = TextEdit5.Text
                    ledgerEntry.Item = Val(ItemID)
                    ledgerEntry.Type = "Sale Item Return Again"
                    ledgerEntry.Available = AvaStock + GridView1.GetRowCellValue(i, Me.colQuantity)
                    ledgerEntry.Type = "Sale Item Return"
                    ledgerEntry.Sold = -CDbl(GridView1.GetRowCellValue(i, Me.colQuantity))
                    ledgerEntry.Note = "<color=Red>" & GridView1.GetRowCellValue(i, Me.colQuantity).ToString & " Item Sale Retrun From Edit Invoice"
                    ledgerEntry.Counter_Name = GblCounterName
                    ledgerEntry.User_ID = _UserName
                Else
                    With ledgerEntry
                        .Date = Now
                        .Doc_No = TextEdit5.Text
                        .Item = Val(ItemID)
                        ' Example: last 5, now 3. Available becomes AvaStock - 2 and Sold becomes
                        ' 2.
                        If GridView1.GetRowCellValue(i, Me.colQuantity) < GridView1.GetRowCellValue(i, Me.colLastQuantity) Then
                            .Type = "Sale Item Return"
                            .Note = CDbl(CDbl(GridView1.GetRowCellValue(i, Me.colLastQuantity) - CDbl(GridView1.GetRowCellValue(i, Me.colQuantity)))).ToString & "Item Returned"
                            .Available = AvaStock - (GridView1.GetRowCellValue(i, Me.colLastQuantity) - GridView1.GetRowCellValue(i, Me.colQuantity))
                            .Sold = (GridView1.GetRowCellValue(i, Me.colLastQuantity) - GridView1.GetRowCellValue(i, Me.colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            ' Example: last 3, now 5. Sold becomes -2 and Available becomes
                            ' AvaStock + 2.
                            .Type = "Sale Item Return"
                            .Sold = -(CDbl(GridView1.GetRowCellValue(i, Me.colQuantity)) - CDbl(GridView1.GetRowCellValue(i, Me.colLastQuantity)))
                            .Note = "<color=Red>" & ledgerEntry.Sold.ToString & " Item sale from Edit"
                            ' Sold is already negative at this point, so subtracting it raises
                            ' Available.
                            .Available = AvaStock - ledgerEntry.Sold
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End With
                End If

                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Posts a fresh return for every grid line, so stock rises by the quantity and Sold holds its
    ''' negative: Available 20 and quantity 3 give 23 and -3. Lines whose item has no ledger row yet
    ''' are skipped.
    ''' </summary>
    Public Sub saveinventory()
        Dim db As New NewsDBMLDataContext
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim ItemID As Integer = GridView1.GetRowCellValue(i, Me.colItem)
            Dim ItemQuatity As Double = GridView1.GetRowCellValue(i, Me.colQuantity)
            Dim lastEntry = (From i2 In db.tblinventoryledgers Where i2.Item = Val(ItemID) Order By i2.id Descending Select i2).FirstOrDefault
            If lastEntry IsNot Nothing Then
                ' Available is nullable, so if the latest balance is Nothing the new balance also
                ' stays Nothing.
                Dim Ava As Double? = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger
                ledgerEntry.Sold = -ItemQuatity
                ledgerEntry.Available = Ava + ItemQuatity
                ledgerEntry.Date = Now
                ledgerEntry.Note = "<color=Red>" & CDbl(ItemQuatity).ToString & " Item Sold"
                With ledgerEntry
                    .Type = "Sale Return"
                    .Doc_No = TextEdit5.Text
                    .Item = Val(ItemID)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Recomputes the amounts of one grid line, and the order matters because each step reads
    ''' values set before it. Example: rate 100, quantity 2 and per-unit discount 5 give a total
    ''' discount of 10 and a taxable value of 190. With SGST and CGST at 9 each, both amounts are
    ''' 17.1, IGST is 0, and the total is 224.2 before cess.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - (GetRowValue(GridView1, colTotalDiscount)))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' The ribbon caption is compared to the company state. A match splits tax into SGST and
        ' CGST; otherwise the whole rate goes to IGST. The unused side is set to zero so stale
        ' amounts don't enter the total.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * (GetRowValue(GridView1, colSGST))) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * (GetRowValue(GridView1, colCGST))) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * (GetRowValue(GridView1, colIGST))) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' Cess applies in both cases, on the same taxable value.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * (GetRowValue(GridView1, colCESS))) / 100)
        Dim TaxableValue = Val((GetRowValue(GridView1, colTaxableValues)))
        Dim TotalDiscount = Val((GetRowValue(GridView1, colTotalDiscount)))
        ' Val turns empty or non-numeric cells into 0, so the sum still yields a number.
        Dim taxTotal = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val((GetRowValue(GridView1, colTaxableValues))) + taxTotal)
    End Sub
    ''' <summary>
    ''' Copies every grid row into the deleted list, then writes one ledger entry per list entry,
    ''' taking its quantity off the item's latest balance.
    ''' </summary>
    Public Sub deletinginventoryoperation()
        Dim db As NewsDBMLDataContext
        ' Every grid line is queued before the ledger loop runs, so the loop below also processes
        ' any entries already in iDeletedDictionary.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim queuedRow As New DeletedList With {
                    .ItemID = GridView1.GetRowCellValue(i, Me.colItem),
                    .ItemQuantity = GridView1.GetRowCellValue(i, Me.colQuantity)
                }
            iDeletedDictionary.Add(queuedRow)
        Next
        db = New NewsDBMLDataContext
        Dim removedRow As DeletedList
        For Each removedRow In Me.iDeletedDictionary
            Dim ItemID = removedRow.ItemID
            Dim ItemQuatity = removedRow.ItemQuantity
            Dim lastEntry = (From i1 In db.tblinventoryledgers Where i1.Item = Val(ItemID) Order By i1.id Descending Select i1).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim Available As Double? = lastEntry.Available
                ' The removed quantity comes off the latest balance: Available 12 and quantity 5
                ' give 7, with Sold 5.
                Dim ledgerEntry As New tblinventoryledger With {
                    .Date = Now,
                    .Doc_No = TextEdit5.Text,
                    .Item = Val(ItemID),
                    .Available = Available - ItemQuatity,
                .Type = "Sale Item Return",
                .Note = "<color=red>" & ItemQuatity.ToString & " Return (Delete Sale Invoice)",
                .Counter_Name = GblCounterName,
                .User_ID = _UserName,
                .Sold = ItemQuatity
            }
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        Next

    End Sub
    Public Sub change()
    End Sub
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The computed columns are greyed, given the save header image and captioned from their
        ' field names with underscores shown as dots, so CGSTAmt_ reads "CGSTAmt.".
        For Each gc In {Me.colTotalDiscount, Me.colTaxableValues, Me.colCGSTAmt_, Me.colSGSTAmt_, Me.colIGSTAmt_, Me.colIGSTAmt_, Me.colType, Me.colCESSAmt_, Me.colTotalAmt_}
            gc.AppearanceCell.ForeColor = Color.DarkGray
            gc.Image = My.Resources.BuildingBlocksSaveHeader
            gc.Caption = gc.FieldName.ToString.Replace("_", ".")
        Next

        ' Leaving the grid runs calculateRoundof so the last edited line is committed.
        AddHandler Me.GridControl1.Leave, Sub()
                                              calculateRoundof()
                                          End Sub
        ' The item lookup keeps the Item field but hides it, shows the descriptive fields, and
        ' groups the list by Type with every group expanded.
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("Item").Visible = False

        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("Item Name").Visible = True
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("Type").Visible = True
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("HSN/SAC").Visible = True
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("SKU/Barcode").Visible = True
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("ExpireDate").Visible = True
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns.AddField("Sell Include Tax").Visible = True

        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns("Sell Include Tax").Caption = "Include Tax"
        CType(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Base.ColumnView).Columns("Type").GroupIndex = 0
        Me.RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

    End Sub

    ' Leaving the grid commits the line being edited, as the sibling return forms do, so the totals
    ' follow it.
    Private Sub calculateRoundof()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        ' Moving focus to the first visible column closes any open cell editor before
        ' UpdateCurrentRow posts the row.
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
