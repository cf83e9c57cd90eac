' Records a sale in the inventory ledger by adding one new ledger row for each sold grid line and
' for each component in that item's most recent production recipe. Each new row takes the latest
' existing ledger row for the item, ordered by id, and subtracts the sold quantity from its
' Available figure. Ledger rows are read and written through one data context, while recipes are
' read through a second context. Failures are appended to a log file under the application's
' Setting folder and then rethrown to the caller.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports System.Drawing
Imports System.Text
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports System.Drawing.Printing

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub saveinventory()
        Try
            Dim vDB As New NewsDBMLDataContext
            ' Each data row of GridView5 is handled in turn, and that row's changes are submitted
            ' before the next row is read.
            For i As Integer = 0 To GridView5.DataRowCount - 1
                'on row concept
                Dim Itm As Integer = GridView5.GetRowCellValue(i, colItem)
                Dim Qty As Double = GridView5.GetRowCellValue(i, colQuantity)
                ' The ledger entry with the highest id is taken as the current stock. For that
                ' reason, each insert must be submitted before the next lookup for the same item.
                Dim v As tblinventoryledger = (From r In vDB.tblinventoryledgers
                    Where r.Item = Val(Itm)
                    Order By r.id Descending
                    Select r).FirstOrDefault
                ' An item that has no earlier ledger entry gets no sale row for itself. Its recipe
                ' components are still processed below.
                If v IsNot Nothing Then
                    Dim VAvail As Double? = v.Available
                    Dim vInv As New tblinventoryledger
                    With vInv
                        .Sold = Convert.ToDouble(Qty)
                        ' For example, if the last Available was 10 and Qty is 3, the new row
                        ' stores Sold 3 and Available 7. A null Available converts to 0.
                        .Available = Convert.ToDouble(VAvail) - Convert.ToDouble(Qty)
                        .Date = Now
                        .Note = "<color=gray>" & Convert.ToDouble(Qty).ToString & " Item Sold"
                        .Type = "Sale"
                        ' When Invoice_ID is empty, the document number is read from the current
                        ' row of SaleInvoiceBindingSource.
                        If Invoice_ID.ToString = "" Then
                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            ' zeroPattern holds the number format pattern and must be set before this runs.
                            .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                        End If
                        .Item = Val(Itm)
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With
                    vDB.tblinventoryledgers.InsertOnSubmit(vInv)
                    vDB.SubmitChanges()
                End If
                Dim vMinDB As New DataClasses1DataContext
                ' Only the newest recipe for this item within the current company is used.
                Dim recipe As Production_Master = (From r In vMinDB.Production_Masters Where r.P_ItemID = Val(Itm) And r.Company_ID = _CompanyCode Order By r.ID Descending Select r).FirstOrDefault
                If recipe IsNot Nothing Then
                    Dim vRow As IEnumerable(Of Production_Row_Detail) = From r In vMinDB.Production_Row_Details.AsEnumerable Where r.P_Main_ID = recipe.ID Select r
                    For Each Rowitm As Production_Row_Detail In vRow
                        Dim componentLastEntry As tblinventoryledger = (From r In vDB.tblinventoryledgers
                            Where r.Item = Val(Rowitm.P_Row_ID)
                            Order By r.id Descending
                            Select r).FirstOrDefault
                        ' As with the sold item, a component that has no ledger history is
                        ' skipped.
                        If componentLastEntry IsNot Nothing Then
                            Dim VAvail As Double? = componentLastEntry.Available
                            Dim vInv As New tblinventoryledger
                            With vInv
                                ' Component usage is Qty times the recipe Unit. For example,
                                ' selling 4 of an item with Unit 0.5 deducts 2 from the component.
                                .Sold = Convert.ToDouble(Qty) * Convert.ToDouble(Rowitm.Unit)
                                .Available = Convert.ToDouble(VAvail) - Convert.ToDouble(Qty) * Convert.ToDouble(Rowitm.Unit)
                                .Date = Now
                                .Note = "<color=gray>" & (Convert.ToDouble(Qty) * Convert.ToDouble(Rowitm.Unit)).ToString & " Item Sold"
                                .Type = "Sale"
                                If Invoice_ID.ToString = "" Then
                                    .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                Else
                                    .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                                End If
                                .Item = Val(Rowitm.P_Row_ID)
                                .Counter_Name = GblCounterName
                                .User_ID = _UserName
                            End With
                            vDB.tblinventoryledgers.InsertOnSubmit(vInv)
                            vDB.SubmitChanges()
                        End If
                    Next
                End If
            Next
        Catch ex As Exception
            ' The exception is rethrown after logging so that the caller still sees the failure.
            ' Rows already submitted stay in the ledger.
            IO.File.AppendAllText((Application.StartupPath & "\\Setting\\log.txt"), Environment.NewLine & "Pos Save Inventory" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try
    End Sub

End Class
