' Records stock-ledger corrections after a saved sale invoice is edited. Editsaveinventory first
' walks iDeletedDictionary and adds a ledger row that returns each removed quantity to stock. When
' the removed item has a production bill of materials, it also returns that bill's components. It
' then compares each GridView5 line's current quantity with its earlier quantity and posts only
' the difference. Each new row continues from the item's newest ledger row and is submitted
' straight away; Edit_Production runs last, inside the same data context.
Imports DevExpress.XtraEditors

Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb

Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports RestSharp
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Editsaveinventory()
        Try


            ' One context serves the deleted-item pass, the component pass and the grid pass, so
            ' rows submitted in an earlier pass are visible to lookups in a later one.
            Using _Context11 As New NewsDBMLDataContext


                For Each _Deleted In iDeletedDictionary
                    Dim deleteditem = _Deleted.ItemID
                    Dim deleteditemquantity = _Deleted.ItemQuantity


                    ' Takes the newest ledger row (highest id) for the item that the filter
                    ' accepts; its Available is the running balance the new row continues from.
                    ' With no such row, nothing is written for this item.
                    Dim lastEntry = (From i In _Context11.tblinventoryledgers Order By i.id Descending Where i.Item = Val(deleteditem) And i.Available <> Nothing Select i).FirstOrDefault
                    If lastEntry IsNot Nothing Then

                        Dim lastAvailable = lastEntry.Available
                        Dim inventoryEntry As New tblinventoryledger

                        With inventoryEntry
                            .Date = Now
                            .Doc_No = OldInvoice
                            .Item = Val(deleteditem)
                            ' Example: 10 available and 3 deleted gives Available 13 and Sold -3,
                            ' undoing the sale.
                            .Available = (lastAvailable) + (deleteditemquantity)
                            .Type = "Sale Item Deleted"
                            .Note = "<color=red>" & deleteditemquantity.ToString & " Item Deleted"
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                            .Sold = -deleteditemquantity
                        End With

                        _Context11.tblinventoryledgers.InsertOnSubmit(inventoryEntry)
                        ' Submitting each row immediately means that if the same item appears
                        ' again, its next lookup reads this row as the latest balance.
                        _Context11.SubmitChanges()


                    End If
                    '___________________BOM
                    Using _Context2 As New DataClasses1DataContext
                        ' Only the newest production master for this item and the current company
                        ' is used; without one, no component stock is returned.
                        Dim BOM = (From i In _Context2.Production_Masters Order By i.ID Descending Where i.P_ItemID = Val(deleteditem) AndAlso i.Company_ID = _CompanyCode Select i).FirstOrDefault

                        If BOM IsNot Nothing Then

                            ' AsEnumerable loads the row details and filters them by P_ID in
                            ' memory.
                            Dim componentRows As IEnumerable(Of Production_Row_Detail) = _Context2.Production_Row_Details.AsEnumerable.Where(Function(i) i.P_ID = BOM.ID)
                            If componentRows IsNot Nothing Then

                                For Each row In componentRows
                                    Dim componentLastEntry = (From i In _Context11.tblinventoryledgers Order By i.id Descending Where i.Item = Val(row.P_Row_ID) And i.Available <> Nothing Select i).FirstOrDefault
                                    If componentLastEntry IsNot Nothing Then

                                        Dim componentAvailable = componentLastEntry.Available

                                        Dim inventoryEntry_bom As New tblinventoryledger
                                        ' Components scale by Unit. Example: 2 deleted with Unit
                                        ' 0.5 and 20 available gives Sold -1 and Available 21.
                                        inventoryEntry_bom.Sold = -(deleteditemquantity * row.Unit)
                                        inventoryEntry_bom.Available = (componentAvailable) + (deleteditemquantity * row.Unit)
                                        inventoryEntry_bom.Date = Now
                                        With inventoryEntry_bom
                                            .Note = "<color=gray>" & (deleteditemquantity * row.Unit).ToString & " Item Sold"
                                            .Type = "Sale"
                                            .Doc_No = OldInvoice
                                            .Item = Val(row.P_Row_ID)
                                        End With
                                        _Context11.tblinventoryledgers.InsertOnSubmit(inventoryEntry_bom)
                                        _Context11.SubmitChanges()

                                    End If

                                Next

                            End If
                        End If
                    End Using
                Next

                ' Runs after the deletions, so an item both deleted and still listed sees the
                ' already restored balance.
                For rowIndex As Integer = 0 To GridView5.DataRowCount - 1
                    Dim item = GridView5.GetRowCellValue(rowIndex, colItem)
                    Dim quantity = GridView5.GetRowCellValue(rowIndex, colQuantity)

                    Dim lastEntry = (From i In _Context11.tblinventoryledgers Order By i.id Descending Where i.Item = Val(item) And i.Available <> Nothing Select i).FirstOrDefault
                    ' A DBNull last quantity is compared as -1, so a line added during the edit
                    ' counts as changed. A line whose quantity equals its last quantity writes no
                    ' ledger row.
                    If lastEntry IsNot Nothing AndAlso lastEntry IsNot Nothing AndAlso GridView5.GetRowCellValue(rowIndex, colQuantity) <> IIf(IsDBNull(GridView5.GetRowCellValue(rowIndex, colLastQuantity)) = True, -1, GridView5.GetRowCellValue(rowIndex, colLastQuantity)) Then


                        Dim lastAvailable = lastEntry.Available
                        Dim inventoryEntryedit As New tblinventoryledger


                        ' No last quantity means the line is new to the invoice, so its whole
                        ' quantity is sold. Example: 10 available and 4 entered gives Available 6
                        ' and Sold 4.
                        If IsDBNull(GridView5.GetRowCellValue(rowIndex, colLastQuantity)) = True Then

                            With inventoryEntryedit
                                .Date = Now
                                .Doc_No = OldInvoice
                                .Item = Val(item)
                                .Available = lastAvailable - GridView5.GetRowCellValue(rowIndex, colQuantity)
                                .Type = "Sale Item Edit Add "
                                .Sold = (GridView5.GetRowCellValue(rowIndex, colQuantity))
                                .Note = "<color=gray>" & GridView5.GetRowCellValue(rowIndex, colQuantity).ToString & " Item Sale From Edit Invoice"
                                .Counter_Name = GblCounterName
                                .User_ID = _UserName
                            End With

                        Else
                            With inventoryEntryedit
                                .Date = Now
                                .Doc_No = OldInvoice
                                .Item = Val(item)

                                ' A lowered quantity returns the difference. Example: last 5, now
                                ' 3, 10 available gives Available 12 and Sold -2.
                                If GridView5.GetRowCellValue(rowIndex, colQuantity) < GridView5.GetRowCellValue(rowIndex, colLastQuantity) Then
                                    .Type = "Sale Item Edit "
                                    .Note = Convert.ToDouble((Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colLastQuantity)) - Convert.ToDouble((GridView5.GetRowCellValue(rowIndex, colQuantity))))).ToString & "Sale Item From Edit"
                                    .Available = lastAvailable + (GridView5.GetRowCellValue(rowIndex, colLastQuantity) - GridView5.GetRowCellValue(rowIndex, colQuantity))
                                    .Counter_Name = GblCounterName
                                    .User_ID = _UserName
                                    .Sold = -(GridView5.GetRowCellValue(rowIndex, colLastQuantity) - GridView5.GetRowCellValue(rowIndex, colQuantity))
                                Else
                                    ' Reached only for a raised quantity, because equal quantities
                                    ' are excluded above. Example: last 5, now 7, 10 available
                                    ' gives Sold 2, then Available 8 computed from that Sold.
                                    .Type = "Sale Item  Edit"
                                    .Sold = (Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colQuantity)) - Convert.ToDouble(GridView5.GetRowCellValue(rowIndex, colLastQuantity)))
                                    .Note = "<color=gray>" & inventoryEntryedit.Sold.ToString & " Item Sale From Edit"
                                    .Available = lastAvailable - inventoryEntryedit.Sold
                                    .Counter_Name = GblCounterName
                                    .User_ID = _UserName
                                End If

                            End With
                        End If
                        _Context11.tblinventoryledgers.InsertOnSubmit(inventoryEntryedit)
                        _Context11.SubmitChanges()
                    End If


                Next
                ' Runs only after every ledger row above has been submitted, and before the
                ' context is disposed.
                Edit_Production()
            End Using
        Catch ex As Exception
            ' Entries submitted before an exception stay in the ledger. The error is appended to
            ' Setting\log.txt under the startup path and passed on, so the save stops there.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  EDITSAVEINVENTORY " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try

    End Sub

End Class
