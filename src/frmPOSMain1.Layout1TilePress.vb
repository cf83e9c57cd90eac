' Handles a tap on an item tile by adding the item to the sale grid or, when the item is already
' there, by updating that line. The tile view supplies the item's id, price, tax rates, measure
' and flags. The grid is searched by item id first, and a new row is added and filled only when no
' row matches. Weighed items take their quantity from serialtohere, or from a weight dialog when
' that throws. Other items use the second entry of strarr as a typed quantity, or else count one
' unit. Both the update and the add paths end by committing the row and moving focus to TextEdit2.
Imports DevExpress.Spreadsheet.Model.ODF.Schema.ODF
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports Newtonsoft.Json
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl
    Private Sub TileView1_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemPress
        Dim price As Double
        ' The cart is scanned for a row whose colItem equals the tapped tile's id. The first match
        ' is updated and the method returns, so any later duplicate is never touched.
        For i = 0 To GridView5.DataRowCount - 1
            If GetRowValue(TileView1, colid1) = GridView5.GetRowCellValue(i, colItem) Then

                ' With multi-price on, a Multi_PriceMasters record must exist for this item, the
                ' category in LookUpEdit2 and _CompanyCode. If the query itself throws, the error
                ' is swallowed and the update goes ahead.
                If CheckEdit1.Checked = True Then
                    Try
                        Dim db2 As New DataClasses1DataContext

                        Dim chekdataexist = (From j In db2.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(TileView1, colid1)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                        If chekdataexist Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub
                        End If
                    Catch ex As Exception

                    End Try

                End If
                If GetRowValue(TileView1, colAskWeight) = True Then
                    Dim weight As Double
                    Try
                        ' The reading from serialtohere is divided by 1000, so 1250 becomes 1.25.
                        ' Any exception from it, whatever the cause, opens the manual weight
                        ' dialog instead.
                        weight = serialtohere()

                        weight = weight / 1000
                    Catch ex As Exception
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                        Dim Flyout As New FlyoutDialog(FindForm, frm)
                        Flyout.Properties.Style = FlyoutStyle.Popup

                        Flyout.ShowDialog()


                        Dim qty As Integer
                        If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                            qty = CDbl(frm.ComboBoxEdit1.Text) * 1000
                        Else
                            qty = 0
                        End If
                        qty = qty + CDbl(frm.ComboBoxEdit2.Text)
                        ' An empty weight box (Close empties it) cancels the tap and the line stays as it was.
                        If frm.TextEdit1.Text = "" Then Exit Sub
                        weight = frm.TextEdit1.Text

                    End Try

                    ' A weight replaces the row's quantity rather than adding to it. The row is
                    ' flagged as weighed whether the value came from serialtohere or from the
                    ' dialog.
                    GridView5.SetRowCellValue(i, colQuantity, weight)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                Else


                    Dim qty = GridView5.GetRowCellValue(i, colQuantity)


                    ' When strarr holds two entries, its second entry is a typed quantity that
                    ' overwrites the line: quantity 2 with "5" becomes 5. An empty entry
                    ' increments instead, so 2 becomes 3.
                    If strarr.Count = 2 Then
                        Dim typedQuantity As String = strarr(1)
                        If typedQuantity = "" Then
                            GridView5.SetRowCellValue(i, colQuantity, qty + 1)

                            ' colposweight is the display text: the quantity, followed by the
                            ' measure unless the measure is "0". For example, 3 and "kg" give "3
                            ' kg".
                            GridView5.SetRowCellValue(i, colposweight, (qty + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, typedQuantity)

                            GridView5.SetRowCellValue(i, colposweight, typedQuantity.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))

                        End If
                    Else
                        GridView5.SetRowCellValue(i, colQuantity, qty + 1)


                        GridView5.SetRowCellValue(i, colposweight, (qty + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))

                    End If
                End If
                ' Opening the editor on the third visible column and then the first leaves focus
                ' on column 0 of this row before UpdateCurrentRow commits the edits.
                ' VisibleColumns.Item(2) needs at least three visible columns.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()

                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()

                Exit Sub
            End If
        Next

        ' No row matched, so a new line is built, starting from the tile's selling price.
        price = GetRowValue(TileView1, colSellingPrice)
        If CheckEdit1.Checked = True Then

            Try

                Dim db2 As New DataClasses1DataContext

                ' Order By ID Descending with FirstOrDefault takes the price record with the
                ' highest ID. If the query throws, the selling price stays.
                Dim chekdataexist = (From i In db2.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView1, colid1)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault

                If chekdataexist IsNot Nothing Then
                    price = chekdataexist.Price
                Else

                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub

                End If
            Catch ex As Exception

            End Try
        Else
            price = GetRowValue(TileView1, colSellingPrice)
        End If
        ' AddNewRow focuses the new row, so the writes below that use FocusedRowHandle fill that
        ' row until UpdateCurrentRow commits it.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView1, colType1))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView1, colid1))
        ' A measure of "0" means none and is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView1, colMeasure).ToString = "0", "", GetRowValue(TileView1, colMeasure)))
        Try
            ' An expiry on or before now only warns, and the item is still added. A value that
            ' does not convert to a date skips the check.
            If Now >= Convert.ToDateTime(GetRowValue(TileView1, colExpireDate)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView1, GridColumn4))
        If GetRowValue(TileView1, colAskWeight) = True Then
            Dim weight As Double
            Try
                weight = serialtohere()
                weight = weight / 1000
            Catch ex As Exception
                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                Dim Flyout As New FlyoutDialog(FindForm, frm)
                Flyout.Properties.Style = FlyoutStyle.Popup

                Flyout.ShowDialog()


                Dim qty As Integer
                If CDbl(frm.ComboBoxEdit1.Text) > 0 Then
                    qty = CDbl(frm.ComboBoxEdit1.Text) * 1000
                Else
                    qty = 0
                End If
                qty = qty + CDbl(frm.ComboBoxEdit2.Text)
                If frm.TextEdit1.Text = "" Then
                    ' An empty weight box (Close empties it) drops the row just added.
                    GridView5.CancelUpdateCurrentRow()
                    Exit Sub
                End If
                weight = frm.TextEdit1.Text

            End Try
            ' Setting colweightfrommachine to True here also triggers the per-unit division of the
            ' net rate further down.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))

        Else

            ' This follows the same typed-quantity rule as for an existing row, but the fallback
            ' is a quantity of 1 instead of an increment.
            If strarr.Count = 2 Then
                Dim typedQuantity As String = strarr(1)
                If typedQuantity = "" Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, CInt(1).ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, typedQuantity)

                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, typedQuantity.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))

                End If
            Else
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, CInt(1).ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))

            End If
        End If
        ' For rate-editable items a price typed by the cashier replaces the looked-up price.
        If GetRowValue(TileView1, colRateEditable) = True Then
            Dim priceForm As New ItemQuantity
            priceForm.TextEdit1.Text = price
            priceForm.LabelControl3.Text = "Price"
            Dim Flyout As New FlyoutDialog(FindForm, priceForm)
            Flyout.Properties.Style = FlyoutStyle.Popup

            Flyout.ShowDialog()
            ' A non-numeric entry, including an empty one, leaves the price unchanged.
            If IsNumeric(priceForm.TextEdit1.Text) Then price = priceForm.TextEdit1.Text
        End If
        ' Both untaxed-rate columns keep the price as entered, before any tax is taken out.
        SetRowValue(GridView5, colWithoutGSTRate, price)
        SetRowValue(GridView5, colWithoutGSTRate_New, price)
        Try
            ' A tax-inclusive price is reduced by IGST to a net rate: 118 at 18 percent gives 118
            ' / 1.18 = 100. Any exception, such as a rate that cannot be used in the sum, falls
            ' back to the gross price for both columns.
            If GetRowValue(TileView1, colSellIncludeTax) = True Then

                SetRowValue(GridView5, GridColumn2, price / (1 + (GetRowValue(TileView1, colIGST1) / 100)))
                SetRowValue(GridView5, stablerate, price / (1 + (GetRowValue(TileView1, colIGST1) / 100)))

            Else
                SetRowValue(GridView5, GridColumn2, price)
                SetRowValue(GridView5, stablerate, price)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, price)
            SetRowValue(GridView5, stablerate, price)
        End Try


        ' For rows flagged as weighed, GridColumn2 is divided by 1000, so 100 becomes 0.1.
        ' stablerate keeps the undivided value.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)


        End If
        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView1, colDiscount))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView1, colDescription1))
        ' colIGST.Tag picks the tax regime. True copies only IGST and zeroes CGST and SGST;
        ' otherwise IGST is zero and CGST and SGST are copied. CESS is copied in both cases.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView1, colIGST1))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView1, colCGST1))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView1, colSGST1))
        End If
        SetRowValue(GridView5, colCESS, GetRowValue(TileView1, colCESS1))

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

        ' As for an existing row, the editor cycle ends on the first visible column of the new row
        ' before it is committed.
        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

        GridView5.FocusedColumn = GridView5.VisibleColumns.Item(0)

        GridView5.ShowEditor()
        Dim itemname As String = GridView5.GetFocusedRowCellDisplayText(colItem)

        ' The new row is committed only at this point. A weight entry cancelled above has already
        ' removed the row and never reaches here.
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
    End Sub


End Class
