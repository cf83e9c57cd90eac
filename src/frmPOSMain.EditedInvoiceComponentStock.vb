' Adjusts the stock of production components when a sale invoice is edited. For each invoice grid
' row, it finds the item's newest production master for the current company. For each component
' row of that master, it appends an inventory ledger entry scaled by the component's Unit,
' continuing from that component's latest balance. Rows whose quantity equals the stored last
' quantity write nothing, and rows with no last quantity are treated as new sales.
Imports System.IO

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Expects colLastQuantity to hold the quantity saved before the edit, DBNull for lines added
    ''' during the edit, and OldInvoice to name the invoice being edited.
    ''' </summary>
    Private Sub Edit_Production()
        Try
            ' One ledger context serves every grid row, and each entry is submitted before the
            ' next lookup runs.
            Dim db As NewsDBMLDataContext = New NewsDBMLDataContext

            For rowIndex As Integer = 0 To GridView5.DataRowCount - 1 Step 1
                Dim itemId = CInt(GridView5.GetRowCellValue(rowIndex, colItem))

                Dim _Quantity = CDbl(GridView5.GetRowCellValue(rowIndex, colQuantity))
                Dim productionDataContext = New DataClasses1DataContext

                ' The highest ID wins, so the newest production master defines the components; an
                ' item with none changes no stock.
                Dim _productionMaster = productionDataContext.Production_Masters.Where(Function(i) i.P_ItemID = Val(itemId) And i.Company_ID = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault()
                If _productionMaster IsNot Nothing Then
                    ' AsEnumerable moves the filter into memory so Val can convert each detail's
                    ' P_Item before matching it to the master ID.
                    Dim componentRows = productionDataContext.Production_Row_Details.AsEnumerable().Where(Function(i) Val(i.P_Item) = _productionMaster.ID).Select(Function(i) i)
                    If componentRows IsNot Nothing Then
                        For Each item In componentRows
                            ' The newest ledger entry holds the component's current Available
                            ' balance; a component with no ledger history gets no entry.
                            Dim _inventoryLedger = db.tblinventoryledgers.Where(Function(i) i.Item = Val(item.P_Row_ID)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault()
                            ' A DBNull last quantity is compared as -1, so new lines pass; a line
                            ' whose quantity is unchanged writes nothing.
                            If _inventoryLedger IsNot Nothing And GridView5.GetRowCellValue(rowIndex, colQuantity) <> IIf(IsDBNull(GridView5.GetRowCellValue(rowIndex, colLastQuantity)), -1, GridView5.GetRowCellValue(rowIndex, colLastQuantity)) Then


                                Dim _prevInventoryLedgerBalance = _inventoryLedger.Available
                                Dim _inventoryLedgerNew As New tblinventoryledger
                                ' New line: the full quantity times Unit is sold, e.g. quantity 3
                                ' with Unit 2 sells 6 and lowers Available by 6.
                                If IsDBNull(GridView5.GetRowCellValue(rowIndex, colLastQuantity)) Then
                                    _inventoryLedgerNew.Sold = (Convert.ToDouble(_Quantity) * Convert.ToDouble(item.Unit))
                                    _inventoryLedgerNew.Available = Convert.ToDouble(_prevInventoryLedgerBalance) - (Convert.ToDouble(_Quantity) * Convert.ToDouble(item.Unit))
                                    _inventoryLedgerNew.Date = Now
                                    With _inventoryLedgerNew
                                        _inventoryLedgerNew.Note = "<color=gray>" & (Convert.ToDouble(_Quantity) * Convert.ToDouble(item.Unit)).ToString() & " Item Sold"
                                        .Type = "Sale"
                                        .Doc_No = OldInvoice
                                        .Item = Val(item.P_Row_ID)
                                    End With
                                Else
                                    With _inventoryLedgerNew
                                        .Item = Val(item.P_Row_ID)
                                        .Date = Now
                                        .Doc_No = OldInvoice
                                        ' Quantity lowered: the difference returns to stock as a
                                        ' negative sale, e.g. last 5, now 3, Unit 2 gives
                                        ' Available previous + 4 and Sold -4.
                                        If (GridView5.GetRowCellValue(rowIndex, colQuantity) < GridView5.GetRowCellValue(rowIndex, colLastQuantity)) Then
                                            .Type = "Sale Item Edit "
                                            .Note = Convert.ToDouble(Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(item.Unit) - Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colQuantity)) * Convert.ToDouble(item.Unit))).ToString & "Sale Item From Edit"
                                            .Available = Convert.ToDouble(_prevInventoryLedgerBalance) + Convert.ToDouble((GridView5.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(item.Unit)) - (GridView5.GetRowCellValue(rowIndex, colQuantity) * Convert.ToDouble(item.Unit)))
                                            .Counter_Name = GblCounterName
                                            .User_ID = _UserName
                                            .Sold = -(Convert.ToDouble((GridView5.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(item.Unit)) - (GridView5.GetRowCellValue(rowIndex, colQuantity) * Convert.ToDouble(item.Unit))))
                                        Else
                                            ' Quantity raised: only the extra is sold, e.g. last
                                            ' 5, now 7, Unit 2 sells 4. Sold must be set first
                                            ' because Note and Available read it.
                                            .Type = "Sale Item  Edit"
                                            .Sold = Convert.ToDouble((Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colQuantity)) * Convert.ToDouble(item.Unit)) - Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(item.Unit)))
                                            .Note = "<color=gray>" & _inventoryLedgerNew.Sold.ToString & " Item Sale From Edit"
                                            .Available = Convert.ToDouble(_prevInventoryLedgerBalance) - Convert.ToDouble(_inventoryLedgerNew.Sold)
                                            .Counter_Name = GblCounterName
                                            .User_ID = _UserName
                                        End If

                                    End With
                                End If

                                ' Submitting each entry at once means a later component row with
                                ' the same P_Row_ID reads this new balance.
                                db.tblinventoryledgers.InsertOnSubmit(_inventoryLedgerNew)
                                db.SubmitChanges()
                            End If
                        Next
                    End If
                End If
            Next


        Catch ex As Exception
            ' Any failure stops the remaining grid rows and is passed on, but ledger rows already
            ' submitted stay written.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Edit_Production " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Throw with no argument passes the original exception on with its stack trace.
            Throw


        End Try

    End Sub
End Class
