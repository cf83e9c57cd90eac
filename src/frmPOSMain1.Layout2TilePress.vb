' Handles a tap on a product tile in TileView3 by putting that item into the line grid GridView5.
' If a row for the item already exists, it is updated in place: weighed items get a fresh weight
' and other items get one more unit. Otherwise a new row is added and filled from the tile's
' columns: type, item, unit, rates, description and tax rates. When CheckEdit1 is ticked, the
' price must come from the latest Multi_PriceMasters entry for the item, the LookUpEdit2 category
' and _CompanyCode. Weights come from serialtohere, with a frmCustomWeightAsk flyout as fallback,
' and each path ends by committing the row and returning focus to TextEdit2.
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.Utils
Imports DevExpress.XtraReports.Design.DataSourceWizard
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView3_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView3.ItemPress
        Dim itemPrice As Double
        ' Rows are scanned by data row index, and the first row whose colItem equals the tile's
        ' TileViewColumn2 value is updated and the handler returns, so a repeat tap never adds a
        ' second row for that item.
        For rowIndex = 0 To GridView5.DataRowCount - 1
            If GetRowValue(TileView3, TileViewColumn2) = GridView5.GetRowCellValue(rowIndex, colItem) Then

                ' With CheckEdit1 ticked, a repeat tap is refused unless a Multi_PriceMasters
                ' price exists for this item, category and company; if the query itself throws,
                ' the exception is swallowed and the tap goes on.
                If CheckEdit1.Checked Then
                    Try
                        Dim db = New DataClasses1DataContext().Multi_PriceMasters
                        Dim data = (From j In db Where j.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn2)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                        If data Is Nothing Then

                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub
                        End If
                    Catch ex As Exception

                    End Try
                End If
                ' TileViewColumn35 marks weighed items, and for these the new weight replaces the
                ' quantity rather than adding to it.
                If GetRowValue(TileView3, TileViewColumn35) Then
                    Dim weight As Double

                    Try
                        ' The serial reading is divided by 1000, so 1250 becomes 1.25; any failure
                        ' to read or convert it falls through to the manual weight flyout below.
                        weight = CDbl(serialtohere())
                        weight = weight / 1000
                    Catch ex As Exception
                        Dim weightForm As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                        Dim weightDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, weightForm)
                        weightDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                        weightDialog.ShowDialog()
                        Dim grams As Integer

                        If CDbl(weightForm.ComboBoxEdit1.Text) > 0 Then
                            grams = 1000 * CDbl(weightForm.ComboBoxEdit1.Text)
                        Else
                            grams = 0
                        End If
                        grams += CDbl(weightForm.ComboBoxEdit2.Text)
                        ' An empty weight box (Close empties it) cancels the tap and the line stays as it was.
                        If weightForm.TextEdit1.Text = "" Then Exit Sub
                        weight = CDbl(weightForm.TextEdit1.Text)
                    End Try
                    ' colweightfrommachine is set True for scale and manual weights alike, and
                    ' colposweight shows the weight followed by a space and the colmesure unit.
                    GridView5.SetRowCellValue(rowIndex, colQuantity, weight)
                    GridView5.SetRowCellValue(rowIndex, colweightfrommachine, True)
                    GridView5.SetRowCellValue(rowIndex, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(rowIndex, colmesure))
                Else

                    ' Non-weighed items count up by one; colposweight shows the new count, with
                    ' the unit appended unless colmesure holds "0".
                    Dim quantity = GridView5.GetRowCellValue(rowIndex, colQuantity)
                    GridView5.SetRowCellValue(rowIndex, colQuantity, quantity + 1)
                    GridView5.SetRowCellValue(rowIndex, colposweight, (quantity + 1).ToString + IIf(GridView5.GetRowCellValue(rowIndex, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(rowIndex, colmesure), ""))
                End If
                ' Focus visits the third and then the first visible column, opening the editor
                ' each time, before UpdateCurrentRow commits the edited row.
                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                ' Focus returns to TextEdit2 and GridLookUpEdit1's text is selected, so the next
                ' entry replaces it.
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()

                Exit Sub
            End If
        Next
        ' For a new line, the tile's TileViewColumn14 price is the default, and it stays in effect
        ' if the price-list query below throws.
        itemPrice = CDbl(GetRowValue(TileView3, TileViewColumn14))


        If CheckEdit1.Checked Then
            Try
                Dim db = New DataClasses1DataContext().Multi_PriceMasters
                ' Ordering by ID descending and taking FirstOrDefault picks the most recently
                ' added price entry for the item, category and company.
                Dim data = (From i In db Where i.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn2)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
                If data IsNot Nothing Then
                    itemPrice = data.Price
                Else
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub
                End If
            Catch ex As Exception

            End Try
        Else
            itemPrice = CDbl(GetRowValue(TileView3, TileViewColumn14))
        End If

        ' AddNewRow leaves the new row focused, so the SetFocusedRowCellValue and FocusedRowHandle
        ' writes below all target it until UpdateCurrentRow commits it.
        GridView5.AddNewRow()

        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView3, TileViewColumn3))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView3, TileViewColumn1))
        ' A unit of "0" is stored as an empty string.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView3, TileViewColumn16).ToString = "0", "", GetRowValue(TileView3, TileViewColumn16)))
        Try
            ' TileViewColumn20 holds an expiry date; on or after it a warning is shown but the
            ' item is still added, and a missing or unparseable date gives no warning.
            If Now >= Convert.ToDateTime(GetRowValue(TileView3, TileViewColumn20)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try


        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView3, TileViewColumn4))

        If GetRowValue(TileView3, TileViewColumn35) Then
            Dim weight As Double

            Try
                weight = CDbl(serialtohere())
                weight = weight / 1000
            Catch ex As Exception
                Dim weightForm As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                Dim weightDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, weightForm)
                weightDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                weightDialog.ShowDialog()
                Dim grams As Integer
                If CDbl(weightForm.ComboBoxEdit1.Text) > 0 Then
                    grams = 1000 * CDbl(weightForm.ComboBoxEdit1.Text)
                Else
                    grams = 0
                End If
                grams += CDbl(weightForm.ComboBoxEdit2.Text)
                If weightForm.TextEdit1.Text = "" Then
                    ' An empty weight box (Close empties it) drops the row just added.
                    GridView5.CancelUpdateCurrentRow()
                    Exit Sub
                End If
                weight = CDbl(weightForm.TextEdit1.Text)
            End Try
            ' This is the same weight handling as for an existing row, but it writes to the newly
            ' added focused row.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If

        ' Price-asking items open a dialog prefilled with the list or tile price. A typed number
        ' becomes the price used for all rate columns below.
        If GetRowValue(TileView3, TileViewColumn34) Then
            Dim priceForm As New ItemQuantity
            priceForm.TextEdit1.Text = itemPrice
            priceForm.LabelControl3.Text = "Price"
            Dim priceDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, priceForm)
            priceDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            priceDialog.ShowDialog()
            If IsNumeric(priceForm.TextEdit1.Text) Then itemPrice = CDbl(priceForm.TextEdit1.Text)
        End If

        ' The possibly edited price goes into both without-GST columns unchanged.
        SetRowValue(GridView5, colWithoutGSTRate, itemPrice)
        SetRowValue(GridView5, colWithoutGSTRate_New, itemPrice)
        Try
            ' When TileViewColumn23 is True, the price includes tax, so the net rate is price / (1
            ' + TileViewColumn6 / 100); 118 at 18 gives 100. If the flag or the rate can't be
            ' read, the gross price is used instead.
            If GetRowValue(TileView3, TileViewColumn23) = True Then
                SetRowValue(GridView5, GridColumn2, itemPrice / (1 + (GetRowValue(TileView3, TileViewColumn6) / 100)))
                SetRowValue(GridView5, stablerate, itemPrice / (1 + (GetRowValue(TileView3, TileViewColumn6) / 100)))
            Else

                SetRowValue(GridView5, GridColumn2, itemPrice)
                SetRowValue(GridView5, stablerate, itemPrice)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, itemPrice)
            SetRowValue(GridView5, stablerate, itemPrice)
        End Try
        ' For weighed rows, GridColumn2 is divided by 1000 again (a rate of 100 becomes 0.1),
        ' while stablerate keeps the undivided rate.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)
        End If

        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView3, TileViewColumn17))

        SetRowValue(GridView5, colDescription, GetRowValue(TileView3, TileViewColumn18))
        ' colIGST.Tag chooses the tax split: True puts TileViewColumn6's rate in IGST and zeroes
        ' CGST and SGST, while False sets IGST to zero and takes CGST and SGST from
        ' TileViewColumn8 and TileViewColumn7.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView3, TileViewColumn6))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView3, TileViewColumn8))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView3, TileViewColumn7))
        End If

        SetRowValue(GridView5, colCESS, GetRowValue(TileView3, TileViewColumn9))

        ' This is the same focus pass over the third and first visible columns as on the
        ' repeat-tap path, and UpdateCurrentRow then commits the new row.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()

        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        Dim itemname_dsfd = GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()

        TextEdit2.Focus()
        ' Unlike the repeat-tap path, the GridLookUpEdit1 text is cleared rather than selected.
        GridLookUpEdit1.Text = ""
    End Sub
End Class
