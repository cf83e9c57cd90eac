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
    ''' Corrects the stock ledger after an invoice edit. Deleted lines and their production
    ''' components go back to stock first, then each grid row posts its change, and Edit_Production
    ''' runs last.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim cd3 As New NewsDBMLDataContext

        For Each iDeleted As DeletedList In iDeletedDictionary

            Dim x = iDeleted.ItemID
            Dim y = iDeleted.ItemQuantity
            ' The newest ledger row for an item (highest id) holds its current Available, and each
            ' new entry builds on it. An item with no ledger row gets no entry.
            Dim dr = cd3.tblinventoryledgers.Where(Function(i) i.Item = Val(x)).OrderByDescending(Function(i) i.id).FirstOrDefault

            If Not dr Is Nothing Then
                Dim a = dr.Available
                Dim Obj5 As New tblinventoryledger
                With Obj5

                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(x)
                    ' A deleted line goes back to stock. For example, Available 10 with 3 deleted
                    ' gives Available 13 and Sold -3.
                    .Available = Convert.ToDouble(a) + y
                    .Type = "Sale Item Deleted"
                    .Note = "<color=red>" & y.ToString & " Item Deleted"


                    .Counter_Name = GblCounterName

                    .User_ID = _UserName
                    .Sold = -y


                End With
                cd3.tblinventoryledgers.InsertOnSubmit(Obj5)
                ' Each entry is submitted at once, so the next latest-row lookup for the same item
                ' reads it.
                cd3.SubmitChanges()
            End If
            Dim ctx As New DataClasses1DataContext


            Dim cmp = (From i As Production_Master In ctx.Production_Masters
        Where i.P_ItemID = Val(x) And i.Company_ID = _CompanyCode
        Order By i.ID Descending).FirstOrDefault


            If Not cmp Is Nothing Then

                ' Component rows are matched on P_Row_ID against the deleted item's ID.
                Dim rr = (From i As Production_Row_Detail In ctx.Production_Row_Details.AsEnumerable
                            Where i.P_Row_ID = x).Select(Function(i) i)


                If Not rr Is Nothing Then

                    For Each it As Production_Row_Detail In rr

                        Dim dr2 = cd3.tblinventoryledgers.Where(Function(i) i.Item = Val(it.P_Row_ID)).OrderByDescending(Function(i) i.id).FirstOrDefault
                        If Not dr2 Is Nothing Then
                            Dim Available = dr2.Available
                            Dim Obj6 As New tblinventoryledger

                            With Obj6
                                ' Component quantity is the deleted quantity times Unit. For
                                ' example, 3 deleted with Unit 2 gives Sold -6 and Available +6.
                                .Sold = -(Convert.ToDouble(y) * Convert.ToDouble(it.Unit))
                                .Available = (Convert.ToDouble(Available) + (Convert.ToDouble(y) * Convert.ToDouble(it.Unit)))
                                .Date = Now
                                .Note = "<color=gray>" & (Convert.ToDouble(y) * Convert.ToDouble(it.Unit)).ToString & " Item Sold"
                                .Type = "Sale"
                                If Invoice_ID.ToString = "" Then
                                    .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                Else
                                    ' The document number is the prefix plus Invoice_ID + 1,
                                    ' formatted with the pattern held in s.
                                    .Doc_No = _NewSalePrefix & String.Format("{0:" & s.ToString & "}", Invoice_ID.ToString + 1)
                                End If

                                .Item = Val(it.P_Row_ID)


                            End With
                            cd3.tblinventoryledgers.InsertOnSubmit(Obj6)
                            cd3.SubmitChanges()


                        End If
                    Next
                End If


            End If

        Next




        For gd As Integer = 0 To GridView1.DataRowCount - 1

            Dim d As Integer = GridView1.GetRowCellValue(gd, colItem)
            Dim z As Double = GridView1.GetRowCellValue(gd, colQuantity)
            Dim dr = cd3.tblinventoryledgers.Where(Function(i) i.Item = Val(d)).OrderByDescending(Function(i) i.id).FirstOrDefault
            ' A missing last quantity counts as -1, so newly added rows are posted. Rows whose
            ' quantity is unchanged, or whose item has no ledger history, are skipped.
            If dr IsNot Nothing And GridView1.GetRowCellValue(gd, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(gd, colLastQuantity)) = True, -1, GridView1.GetRowCellValue(gd, colLastQuantity)) Then
                Dim a = dr.Available
                Dim Obj5 As New tblinventoryledger
                With Obj5
                    ' No last quantity means the line was added during this edit, so its full
                    ' quantity is sold.
                    If IsDBNull(GridView1.GetRowCellValue(gd, colLastQuantity)) Then
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(d)
                        .Type = "Sale Item  Again"
                        .Available = Convert.ToDouble(a) - Convert.ToDouble(GridView1.GetRowCellValue(gd, colQuantity))

                        .Type = "Sale Item "
                        .Sold = Convert.ToDouble(GridView1.GetRowCellValue(gd, colQuantity))

                        .Note = "<color=gray>" & GridView1.GetRowCellValue(gd, colQuantity).ToString & " Item Sale From Edit Invoice"
                        .Counter_Name = GblCounterName

                        .User_ID = _UserName
                    Else
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(d)
                        ' When the quantity went down, the difference returns to stock. For
                        ' example, last 5 and now 3 gives Available +2 and Sold -2.
                        If GridView1.GetRowCellValue(gd, colQuantity) < GridView1.GetRowCellValue(gd, colLastQuantity) Then
                            .Type = "Sale Item Edit "
                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(gd, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(gd, colQuantity)))).ToString & "Sale Item From Edit"
                            .Available = Convert.ToDouble(a) + Convert.ToDouble(GridView1.GetRowCellValue(gd, colLastQuantity) - GridView1.GetRowCellValue(gd, colQuantity))
                            .Counter_Name = GblCounterName

                            .User_ID = _UserName
                            .Sold = -Convert.ToDouble(GridView1.GetRowCellValue(gd, colLastQuantity) - GridView1.GetRowCellValue(gd, colQuantity))
                        Else
                            .Type = "Sale Item  Edit"
                            ' Sold must be set first, because the note and Available below read
                            ' it. For example, last 3 and now 5 gives Sold 2 and Available -2.
                            .Sold = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(gd, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(gd, colLastQuantity)))
                            .Note = "<color=gray>" & Obj5.Sold.ToString & " Item Sale From Edit"
                            .Available = Convert.ToDouble(a) - Convert.ToDouble(Obj5.Sold)
                            .Counter_Name = GblCounterName

                            .User_ID = _UserName


                        End If
                    End If


                End With
                cd3.tblinventoryledgers.InsertOnSubmit(Obj5)
                cd3.SubmitChanges()
            End If
        Next gd
        Edit_Production()
    End Sub
End Class
