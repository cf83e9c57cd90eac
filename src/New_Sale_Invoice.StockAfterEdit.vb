' Records inventory ledger movements for a sale invoice after it has been edited, as a running
' balance where each new row's Available is derived from the latest existing row for the same
' item. Items removed from the invoice (iDeletedDictionary) get their quantity added back, and so
' do the components of the item's latest production recipe. Then each grid row whose quantity
' differs from its stored last quantity gets a row for the difference. Items with no earlier
' ledger row get no entry. Edit_Production runs once all ledger rows are written.
Imports Bunifu
Imports Bunifu.Framework.Lib
Imports Bunifu.Framework.UI
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.CodeParser
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Office.Utils
Imports System.Drawing.Printing
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports RestSharp
Imports WebSocket4Net
Imports SuperSocket.ClientEngine
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports System.Linq
Imports System.Text
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Ledger rows go through db, and production recipes are read through a fresh
    ''' DataClasses1DataContext for each deleted item.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim db As New NewsDBMLDataContext

        For Each iDeleted As DeletedList In iDeletedDictionary

            Dim itemId = iDeleted.ItemID
            Dim quantity = iDeleted.ItemQuantity
            ' The latest ledger row is the one with the highest id, and its Available is the
            ' balance the new row builds on.
            Dim lastEntry = db.tblinventoryledgers.Where(Function(i) i.Item = Val(itemId)).OrderByDescending(Function(i) i.id).FirstOrDefault

            ' If the item has no ledger history, no restoring entry is written, but its components
            ' are still processed below.
            If Not lastEntry Is Nothing Then
                Dim lastAvailable = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger
                With ledgerEntry

                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' Deleting 4 units when Available is 10 gives Available 14 and Sold -4.
                    .Available = Convert.ToDouble(lastAvailable) + quantity
                    .Type = "Sale Item Deleted"
                    .Note = "<color=red>" & quantity.ToString & " Item Deleted"


                    .Counter_Name = GblCounterName

                    .User_ID = _UserName
                    .Sold = -quantity


                End With
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                ' Each row is submitted at once, so a later lookup for the same item in this call
                ' reads it as the latest entry.
                db.SubmitChanges()
            End If
            Dim ctx As New DataClasses1DataContext


            ' Only the newest production master for this item and company is used, taken by
            ' highest ID.
            Dim production = (From i As Production_Master In ctx.Production_Masters
        Where i.P_ItemID = Val(itemId) And i.Company_ID = _CompanyCode
        Order By i.ID Descending).FirstOrDefault


            If Not production Is Nothing Then

                ' Component rows belong to the production master found above; P_Row_ID is the component item.
                Dim componentRows = (From i As Production_Row_Detail In ctx.Production_Row_Details.AsEnumerable
                            Where i.P_Master_ID = production.ID).Select(Function(i) i)


                If Not componentRows Is Nothing Then

                    For Each component As Production_Row_Detail In componentRows

                        Dim componentLastEntry = db.tblinventoryledgers.Where(Function(i) i.Item = Val(component.P_Row_ID)).OrderByDescending(Function(i) i.id).FirstOrDefault
                        If Not componentLastEntry Is Nothing Then
                            Dim Available = componentLastEntry.Available
                            Dim componentEntry As New tblinventoryledger

                            With componentEntry
                                .Sold = -(Convert.ToDouble(quantity) * Convert.ToDouble(component.Unit))
                                ' Component stock returns in proportion to Unit: quantity 2 with
                                ' Unit 0.5 and Available 7 gives Available 8 and Sold -1.
                                .Available = (Convert.ToDouble(Available) + (Convert.ToDouble(quantity) * Convert.ToDouble(component.Unit)))
                                .Date = Now
                                .Note = "<color=gray>" & (Convert.ToDouble(quantity) * Convert.ToDouble(component.Unit)).ToString & " Item Sold"
                                .Type = "Sale"
                                ' When Invoice_ID is 0, the document number is read from the
                                ' current row of SaleInvoiceBindingSource.
                                If Invoice_ID = 0 Then
                                    .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                Else
                                    ' The document number is the prefix plus Invoice_ID + 1,
                                    ' formatted with the pattern held in zeroPattern.
                                    .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1)
                                End If

                                .Item = Val(component.P_Row_ID)


                            End With
                            db.tblinventoryledgers.InsertOnSubmit(componentEntry)
                            db.SubmitChanges()


                        End If
                    Next
                End If


            End If

        Next




        ' This second pass handles rows still on the invoice, using the ledger state left by the
        ' deletion pass.
        For rowIndex As Integer = 0 To GridView1.DataRowCount - 1

            Dim itemId As Integer = GridView1.GetRowCellValue(rowIndex, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(rowIndex, colQuantity)
            Dim lastEntry = db.tblinventoryledgers.Where(Function(i) i.Item = Val(itemId)).OrderByDescending(Function(i) i.id).FirstOrDefault
            ' A DBNull last quantity is replaced by -1, so newly added rows pass unless their
            ' quantity is -1. Rows whose quantity is unchanged are skipped.
            If lastEntry IsNot Nothing And GridView1.GetRowCellValue(rowIndex, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) = True, -1, GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                Dim lastAvailable = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger
                With ledgerEntry
                    ' A row with no last quantity was added during the edit, so its full quantity
                    ' is sold.
                    If IsDBNull(GridView1.GetRowCellValue(rowIndex, colLastQuantity)) Then
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        .Type = "Sale Item  Again"
                        .Available = Convert.ToDouble(lastAvailable) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))

                        ' This later assignment is the Type stored for new rows.
                        .Type = "Sale Item "
                        .Sold = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))

                        .Note = "<color=gray>" & GridView1.GetRowCellValue(rowIndex, colQuantity).ToString & " Item Sale From Edit Invoice"
                        .Counter_Name = GblCounterName

                        .User_ID = _UserName
                    Else
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        ' A lowered quantity returns the difference: last 5, now 3, Available 10
                        ' gives Available 12 and Sold -2.
                        If GridView1.GetRowCellValue(rowIndex, colQuantity) < GridView1.GetRowCellValue(rowIndex, colLastQuantity) Then
                            .Type = "Sale Item Edit "
                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)))).ToString & "Sale Item From Edit"
                            .Available = Convert.ToDouble(lastAvailable) + Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - GridView1.GetRowCellValue(rowIndex, colQuantity))
                            .Counter_Name = GblCounterName

                            .User_ID = _UserName
                            .Sold = -Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity) - GridView1.GetRowCellValue(rowIndex, colQuantity))
                        Else
                            ' Equal quantities never get here, so this branch is an increase: last
                            ' 3, now 5, Available 10 gives Sold 2 and Available 8.
                            .Type = "Sale Item  Edit"
                            .Sold = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity)))
                            ' Note and Available read Sold, so Sold must be set first.
                            .Note = "<color=gray>" & ledgerEntry.Sold.ToString & " Item Sale From Edit"
                            .Available = Convert.ToDouble(lastAvailable) - Convert.ToDouble(ledgerEntry.Sold)
                            .Counter_Name = GblCounterName

                            .User_ID = _UserName


                        End If
                    End If


                End With
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        Next rowIndex
        ' Edit_Production is called only after every ledger entry above has been submitted.
        Edit_Production()
    End Sub
End Class
