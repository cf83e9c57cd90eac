' Records the ledger effects of saving a sale return, and recomputes the totals of a grid row.
' Linq_Management_ForNew adds a balance-ledger entry for the party in TextEdit2 when the
' colTotalAmt_ total differs from OldValue. saveinventory adds one inventory-ledger entry per grid
' row for a new return. Saveinventoryfor_edit_time first reverses the entries held in
' iDeletedDictionary, then posts only the quantity changes measured against colLastQuantity.
' LeaveOrEditvalueEvent fills the discount, taxable value, tax amounts and total of a row, and
' that total feeds the colTotalAmt_ sum used by the balance ledger. Both ledgers keep a running
' balance, so each new entry is based on the newest existing row, found by descending id.
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Nothing is written when the total equals OldValue, or when the party has no earlier ledger
    ''' row, because the closing balance is always carried on from the last entry.
    ''' </summary>
    Sub Linq_Management_ForNew()
        Dim db As New DataClasses1DataContext
        If GetTotal(Me.colTotalAmt_) <> OldValue Then
            ' Takes the newest row for this party and company by highest id; its Closing_Balance
            ' is the base for the new running balance.
            Dim lastdata = (From i In db.Business_Balance_Ledgers Where (i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode) Order By i.id Descending Select i).FirstOrDefault
            If Not lastdata Is Nothing Then


                Dim ledgerEntry = New Business_Balance_Ledger

                With ledgerEntry

                    .Date = Me.DateEdit1.DateTime
                    .Type = "Sale Item Return"
                    .Note = GetTotal(Me.colTotalAmt_).ToString & " Ruppes Credit added"
                    ' In edit mode only the difference from OldValue is posted: a lower total
                    ' becomes a debit and a higher total becomes a credit.
                    If Me.globamode = Mode.EditMode Then
                        .Type = "Sale Item Return Adjust"
                        ' Example: OldValue 1000 and a new total of 800 give a Debit of 200 and
                        ' the note "200 Ruppes cleared from sale Return".
                        If OldValue > GetTotal(Me.colTotalAmt_) Then
                            Dim amt = (OldValue - GetTotal(Me.colTotalAmt_))
                            .Note = amt.ToString & " Ruppes cleared from sale Return"
                            .Debit = amt
                        ElseIf OldValue < GetTotal(Me.colTotalAmt_) Then
                            Dim amt = (GetTotal(Me.colTotalAmt_) - OldValue)
                            .Note = amt.ToString & " Ruppes added from sale Return"
                            .Credit = amt
                        End If
                    Else
                        .Credit = GetTotal(Me.colTotalAmt_)
                    End If
                    .Doc_No = Me.TextEdit10.Text
                    .Company_Code = _CompanyCode
                    .Identy = Val(TextEdit2.EditValue)
                    ' Follows the same debit or credit choice made above; for example, a last
                    ' closing of 5000 with OldValue 1000 and a total of 800 gives 4800.
                    If globamode = Mode.EditMode Then
                        If OldValue > GetTotal(Me.colTotalAmt_) Then
                            Dim amt = (OldValue - GetTotal(Me.colTotalAmt_))
                            .Closing_Balance = lastdata.Closing_Balance - amt
                        ElseIf OldValue < GetTotal(Me.colTotalAmt_) Then
                            Dim amt = (GetTotal(Me.colTotalAmt_) - OldValue)
                            .Closing_Balance = lastdata.Closing_Balance + amt
                        End If
                    Else
                        ' A new return credits the full total, e.g. 1000 + 250 = 1250.
                        .Closing_Balance = lastdata.Closing_Balance + GetTotal(Me.colTotalAmt_)
                    End If
                End With
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If

        End If
    End Sub
    Sub Saveinventoryfor_edit_time()
        Dim DB1 As New NewsDBMLDataContext
        ' Each deleted item subtracts its quantity from that item's latest Available, so 40
        ' available with 3 deleted gives 37; items with no ledger history are skipped.
        For Each removedRow In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim itemQuantity = removedRow.ItemQuantity
            Dim lastEntry = (From i In DB1.tblinventoryledgers Where (i.Item = Val(itemId)) Order By i.id Descending Select i).FirstOrDefault
            If Not lastEntry Is Nothing Then
                Dim available As Double? = lastEntry.Available
                With DB1.tblinventoryledgers
                    Dim ledgerEntry = New tblinventoryledger
                    ledgerEntry.Date = Now
                    ledgerEntry.Doc_No = TextEdit10.Text
                    ledgerEntry.Item = Val(itemId)
                    ledgerEntry.Available = Convert.ToDouble(available) - itemQuantity
                    ledgerEntry.Type = "Sale Item Return Delete"


                    ledgerEntry.Note = "<color=red>" & itemQuantity.ToString & " Item Returned Delete"
                    ledgerEntry.Counter_Name = GblCounterName

                    ledgerEntry.User_ID = _UserName
                    .InsertOnSubmit(ledgerEntry)
                    ' Submitting once per entry makes this row the latest by id before the same
                    ' item is looked up again.
                    DB1.SubmitChanges()
                End With
            End If

        Next
        ' Every row still in the grid posts only its change since the saved quantity.
        For rowIndex = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(rowIndex, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(rowIndex, colQuantity)
            Dim lastEntry = (From i In DB1.tblinventoryledgers Where (i.Item = Val(itemId)) Order By i.id Descending Select i).FirstOrDefault
            ' Rows whose quantity equals colLastQuantity are skipped; a null last quantity is
            ' compared as -1, so rows added during the edit go through.
            If Not lastEntry Is Nothing And GridView1.GetRowCellValue(rowIndex, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) = True, -1, GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                Dim available As Double?
                available = lastEntry.Available
                Dim ledgerEntry = New tblinventoryledger
                ' A null colLastQuantity marks a row added during this edit; its full quantity is
                ' added to Available and recorded as Sold.
                If IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                    'item adding from edting time
                    ledgerEntry.Date = Now
                    ledgerEntry.Doc_No = TextEdit10.Text
                    ledgerEntry.Item = Val(itemId)
                    ledgerEntry.Type = "Sale Item Return Again"
                    ledgerEntry.Available = Convert.ToDouble(available) + Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))
                    ledgerEntry.Type = "Sale Item "
                    ledgerEntry.Sold = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))
                    ledgerEntry.Note = "<color=gray>" & GridView1.GetRowCellValue(rowIndex, colQuantity).ToString & " Item Sale Return From Edit Invoice"
                    ledgerEntry.Counter_Name = GblCounterName
                    ledgerEntry.User_ID = _UserName
                Else
                    With ledgerEntry
                        .Date = Now
                        .Doc_No = TextEdit10.Text
                        .Item = Val(itemId)
                        ' A lower quantity takes the difference out of Available; a higher one
                        ' adds it as Sold, e.g. last 3, now 5 and available 40 give Sold 2 and
                        ' Available 42.
                        If GridView1.GetRowCellValue(rowIndex, colQuantity) < GridView1.GetRowCellValue(rowIndex, colLastQuantity) Then
                            .Type = "Sale Item Returned Edit"
                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)))).ToString & "Item Returned From Edit"
                            ' Example: last 5, now 3, available 40 gives 38.
                            .Available = Convert.ToDouble(available) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - GridView1.GetRowCellValue(rowIndex, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            .Type = "Sale Item Returned Edit"
                            .Sold = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity))
                            .Note = "<color=gray>" & ledgerEntry.Sold.ToString & " Item sale Returned from Edit"
                            .Available = Convert.ToDouble(available) + ledgerEntry.Sold
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName

                        End If
                    End With
                End If

                With DB1.tblinventoryledgers
                    .InsertOnSubmit(ledgerEntry)
                    ' Submitting each row keeps the latest-by-id lookup current when the same item
                    ' appears on more than one row.
                    DB1.SubmitChanges()
                End With
            End If

        Next
    End Sub
    ''' <summary>
    ''' New-return posting: each row's quantity is added to the item's latest Available, e.g. 40
    ''' plus 5 gives 45; an item with no earlier ledger entry gets no row.
    ''' </summary>
    Sub saveinventory()
        Dim DB1 As New NewsDBMLDataContext


        For rowIndex = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(rowIndex, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(rowIndex, colQuantity)
            Dim lastEntry = (From i In DB1.tblinventoryledgers Where (i.Item = Val(itemId)) Order By i.id Descending Select i).FirstOrDefault
            If Not lastEntry Is Nothing Then
                Dim available As Double? = lastEntry.Available
                Dim ledgerEntry = New tblinventoryledger
                ledgerEntry.Sold = quantity
                ledgerEntry.Available = Convert.ToDouble(available) + Convert.ToDouble(quantity)
                ledgerEntry.Date = Now
                ledgerEntry.Note = "<color=gray>" & quantity.ToString & " Item Sold"
                ledgerEntry.Type = "Sale Return"
                ledgerEntry.Doc_No = TextEdit10.Text
                ledgerEntry.Item = Val(itemId)
                ledgerEntry.Counter_Name = GblCounterName
                ledgerEntry.User_ID = _UserName
                With DB1.tblinventoryledgers
                    .InsertOnSubmit(ledgerEntry)
                    DB1.SubmitChanges()
                End With
            End If


        Next
    End Sub
    ''' <summary>
    ''' Recomputes the derived columns of the row in dependency order: discount, then taxable value,
    ''' then taxes, then total.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        ' Per-unit discount times quantity, e.g. 10 × 4 = 40; with a rate of 100 the taxable value
        ' below is 100 × 4 − 40 = 360.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' When the ribbon's document caption matches _CompanyState, SGST and CGST apply; otherwise
        ' only IGST applies and the other two are set to zero.
        If Me.RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, (colSGST))) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, (colCGST))) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)

        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, (colIGST))) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' Cess applies in both cases, as a percentage of the taxable value.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, (colCESS))) / 100)
        Dim tottaxablevalue = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totdiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim totgst As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' The total is the taxable value plus all taxes, with the discount already taken out; e.g.
        ' 360 with 9% SGST and 9% CGST and no cess gives 360 + 32.4 + 32.4 = 424.8.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totgst)
    End Sub
End Class
