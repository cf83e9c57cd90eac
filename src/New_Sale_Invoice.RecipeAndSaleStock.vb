' Records the stock movements of a sale invoice in an inventory ledger, including the components
' of items that have a production recipe. Each ledger row carries a running Available balance
' taken from the newest row (highest id) for the same item, less what this row sells.
' saveinventory books a sale for every grid row and for each of its recipe components scaled by
' Unit. Edit_Production books only the recipe components of edited rows, from the difference
' between the Quantity and LastQuantity columns. A recipe is the newest Production_Master for the
' item within the current company.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Adjusts component stock after an invoice edit. Each component moves by its Unit times the
    ''' change in row quantity, so the ledger ends up reflecting the new quantity. Any failure stops
    ''' the remaining rows and is logged rather than raised.
    ''' </summary>
    Private Sub Edit_Production()
        Try
            Dim NewsDB As New NewsDBMLDataContext
            For rowIndex = 0 To GridView1.DataRowCount - 1
                Dim item_id = CType(GridView1.GetRowCellValue(rowIndex, colItem), Integer)
                Dim _Quantity = CType(GridView1.GetRowCellValue(rowIndex, colQuantity), Double)
                Dim DB As New DataClasses1DataContext
                ' Only the newest recipe for the item in this company counts. Items with no recipe
                ' produce no ledger entries here.
                Dim RowMasterD = DB.Production_Masters.Where(Function(i) i.P_ItemID = Val(item_id) And i.Company_ID = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
                If RowMasterD IsNot Nothing Then
                    Dim componentRows = From p In DB.Production_Row_Details Where p.P_Master_ID = RowMasterD.ID Select p
                    If componentRows IsNot Nothing Then
                        For Each component In componentRows
                            ' A component with no earlier ledger entry has no balance to chain
                            ' from, so it is skipped.
                            Dim lastEntry = NewsDB.tblinventoryledgers.Where(Function(i) i.Item = Val(component.P_Row_ID)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
                            ' Unchanged rows are skipped. A null LastQuantity is compared as -1,
                            ' so a newly added row passes unless its Quantity is -1.
                            If lastEntry IsNot Nothing AndAlso GridView1.GetRowCellValue(rowIndex, colQuantity) <> If(IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)), -1, GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                                Dim lastAvailable = lastEntry.Available

                                Dim ledgerEntry As New tblinventoryledger
                                ' With no previous quantity the row is booked as a plain sale of
                                ' Quantity times Unit.
                                If IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then

                                    ledgerEntry.Sold = Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)
                                    ledgerEntry.Available = Convert.ToDouble(lastAvailable) - Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)

                                    ledgerEntry.Date = Now
                                    ledgerEntry.Note = "<color=gray>" & (Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)).ToString & " Item Sold"
                                    ledgerEntry.Type = "Sale"
                                    ledgerEntry.Doc_No = TextEdit1.Text
                                    ledgerEntry.Item = Val(component.P_Row_ID)

                                Else

                                    With ledgerEntry
                                        .Item = Val(component.P_Row_ID)
                                        .Date = Now
                                        .Doc_No = TextEdit1.Text
                                        ' A reduced quantity returns stock. For example, with
                                        ' LastQuantity 5, Quantity 3 and Unit 2, Sold is -4 and
                                        ' Available rises by 4.
                                        If GridView1.GetRowCellValue(rowIndex, colQuantity) < GridView1.GetRowCellValue(rowIndex, colLastQuantity) Then
                                            .Type = "Sale Item Edit "
                                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(component.Unit)) - (Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)) * Convert.ToDouble(component.Unit))).ToString & "Sale Item From Edit"
                                            .Available = Convert.ToDouble(lastAvailable) + Convert.ToDouble((GridView1.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(component.Unit)) - (GridView1.GetRowCellValue(rowIndex, colQuantity) * Convert.ToDouble(component.Unit)))
                                            .Counter_Name = GblCounterName
                                            .User_ID = _UserName
                                            .Sold = -Convert.ToDouble(((GridView1.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(component.Unit)) - (GridView1.GetRowCellValue(rowIndex, colQuantity) * Convert.ToDouble(component.Unit))))


                                        Else

                                            .Type = "Sale Item  Edit"
                                            ' An increased quantity sells the extra. For example,
                                            ' with LastQuantity 5, Quantity 7 and Unit 2, Sold is
                                            ' 14 - 10 = 4 and Available drops by 4.
                                            .Sold = (Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)) * Convert.ToDouble(component.Unit)) - (Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) * Convert.ToDouble(component.Unit)))
                                            ' Note and Available both read ledgerEntry.Sold, so Sold must be
                                            ' assigned first.
                                            .Note = "<color=gray>" & ledgerEntry.Sold.ToString & " Item Sale From Edit"
                                            .Available = Convert.ToDouble(lastAvailable) - Convert.ToDouble(ledgerEntry.Sold)
                                            .Counter_Name = GblCounterName
                                            .User_ID = _UserName

                                        End If

                                    End With

                                End If

                                ' Each entry is submitted at once so that the next lookup of the
                                ' newest row for the same component sees it. A component shared by
                                ' two products, or an item repeated in the grid, then chains from
                                ' the updated balance instead of the stale one.
                                NewsDB.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                                NewsDB.SubmitChanges()
                            End If
                        Next

                    End If

                End If
            Next
        Catch ex As Exception
            ' Errors are appended to log.txt under the Setting folder beside the executable,
            ' tagged with this method's name.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine & "Sale Invoice Edit_Production " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Books a new sale for every grid row, first for the item itself and then for each recipe
    ''' component. This method has no Try block, so a null Quantity or Item cell, or a database
    ''' error, propagates to the caller after earlier rows have already been committed.
    ''' </summary>
    Sub saveinventory()
        Dim NewsDB As New NewsDBMLDataContext
        For rowIndex = 0 To GridView1.DataRowCount - 1
            Dim item_id = CType(GridView1.GetRowCellValue(rowIndex, colItem), Integer)
            Dim _Quantity = CType(GridView1.GetRowCellValue(rowIndex, colQuantity), Double)
            ' The item's own entry is only written if the item already has a ledger row to take
            ' its Available balance from.
            Dim lastEntry = NewsDB.tblinventoryledgers.Where(Function(i) i.Item = Val(item_id)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim Available = lastEntry.Available

                Dim ledgerEntry As New tblinventoryledger
                With ledgerEntry
                    .Sold = Convert.ToDouble(_Quantity)
                    .Available = Convert.ToDouble(Available) - Convert.ToDouble(_Quantity)
                    .Date = Now
                    .Note = "<color=gray>" & Convert.ToDouble(_Quantity).ToString & " Item Sold"
                    .Type = "Sale"
                    ' When Invoice_ID renders as an empty string, the document number comes from
                    ' TextEdit1. Otherwise it is the sale prefix followed by Invoice_ID plus one,
                    ' padded with zeroPattern as a numeric format string.
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = TextEdit1.Text
                    Else : .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1)
                    End If

                    .Item = Val(item_id)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName

                End With
                NewsDB.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                NewsDB.SubmitChanges()

            End If

            Dim DB1 As New DataClasses1DataContext
            ' Component booking runs whether or not the item itself got a ledger entry above.
            Dim RowMasterD1 = DB1.Production_Masters.Where(Function(i) i.P_ItemID = Val(item_id) And i.Company_ID = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            If RowMasterD1 IsNot Nothing Then
                Dim componentRows = From p In DB1.Production_Row_Details Where p.P_Master_ID = RowMasterD1.ID Select p
                If componentRows IsNot Nothing Then
                    For Each component In componentRows
                        Dim componentLastEntry = NewsDB.tblinventoryledgers.Where(Function(i) i.Item = Val(component.P_Row_ID)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
                        If componentLastEntry IsNot Nothing Then
                            Dim Available = componentLastEntry.Available

                            Dim componentEntry As New tblinventoryledger
                            With componentEntry
                                ' Component consumption scales with the recipe. For example, a
                                ' Quantity of 3 and a Unit of 0.5 gives Sold 1.5, and Available
                                ' falls by 1.5.
                                .Sold = Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)
                                .Available = Convert.ToDouble(Available) - Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)
                                .Date = Now
                                .Note = "<color=gray>" & (Convert.ToDouble(_Quantity) * Convert.ToDouble(component.Unit)).ToString & " Item Sold"
                                .Type = "Sale"
                                If Invoice_ID.ToString = "" Then
                                    ' Component entries take their document number from the
                                    ' current row of SaleInvoiceBindingSource, not from TextEdit1
                                    ' as the item's own entry does.
                                    .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")

                                Else : .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1)
                                End If
                                .Item = Val(component.P_Row_ID)

                            End With
                            NewsDB.tblinventoryledgers.InsertOnSubmit(componentEntry)
                            ' Submitted per component for the same reason as the item entry, so
                            ' repeated components across rows keep a consistent running balance.
                            NewsDB.SubmitChanges()
                        End If
                    Next
                End If


            End If

        Next

    End Sub


End Class
