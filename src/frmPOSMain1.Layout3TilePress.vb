' Handles a press on a product tile in TileView4 by putting that item on the sale grid GridView5.
' If the item already has a row, only that row's quantity changes: it goes up by one, or is
' replaced by a weight for weighed items. Otherwise a new row is added and filled with the price,
' tax split, cess and description taken from the tile. The price comes from the tile or, when
' CheckEdit1 is checked, from the newest Multi_PriceMasters entry for the item, the LookUpEdit2
' category and _CompanyCode; the tap is refused if no such entry exists. Both paths end by cycling
' the grid editors, committing the row and moving focus back to the entry controls.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Filtering
Imports Newtonsoft.Json
Imports RestSharp
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Printing.Core
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "functions and procedure"
#End Region

#Region "Tile Item and Click Option"
    Private Sub TileView4_ItemPress(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView4.ItemPress
        ' A linear scan matches the tile's item code against colItem in each data row. The first
        ' match is updated and the handler returns, so a tile press never gives an item a second
        ' row.
        For i = 0 To GridView5.DataRowCount - 1
            If GetRowValue(TileView4, TileViewColumn37) = GridView5.GetRowCellValue(i, colItem) Then
                If CheckEdit1.Checked = True Then
                    Try
                        ' Here the lookup is only a guard: the existing row keeps its price, but a
                        ' missing category price still blocks the tap. Any query or conversion
                        ' error is swallowed and the tap goes on. The range variable is j because
                        ' i is the loop counter.
                        Dim categoryPrice = (From j In New DataClasses1DataContext().Multi_PriceMasters
                                  Where j.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode _
                                    Order By j.ID Descending).FirstOrDefault()
                        If categoryPrice IsNot Nothing Then
                        Else
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Exit Sub
                        End If
                    Catch ex As Exception
                    End Try
                End If

                ' TileViewColumn71 marks a weighed item. The reading from serialtohere is divided
                ' by 1000, so 1250 becomes 1.25. If the reading throws, the weight dialog is shown
                ' instead.
                If GetRowValue(TileView4, TileViewColumn71) Then
                    Dim weight As Double
                    Try
                        weight = serialtohere()
                        weight = weight / 1000
                    Catch ex As Exception
                        Dim weightForm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                        Dim weightDialog = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), weightForm)
                        weightDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                        weightDialog.ShowDialog()
                        Dim grams As Integer
                        If weightForm.ComboBoxEdit1.Text > 0 Then
                            grams = 1000 * weightForm.ComboBoxEdit1.Text
                        Else
                            grams = 0
                        End If
                        grams = grams + weightForm.ComboBoxEdit2.Text
                        ' An empty weight box (Close empties it) cancels the tap and the line stays as it was.
                        If weightForm.TextEdit1.Text = "" Then Exit Sub
                        ' The weight typed into the dialog's TextEdit1 becomes the quantity,
                        ' converted to Double.
                        weight = weightForm.TextEdit1.Text
                    End Try


                    ' The weight replaces the quantity rather than adding to it.
                    ' colweightfrommachine is set True whether the weight came from the scale or
                    ' the dialog, and colposweight shows it with the measure, e.g. 1.25 followed
                    ' by the unit.
                    GridView5.SetRowCellValue(i, colQuantity, weight)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    GridView5.SetRowCellValue(i, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                Else
                    ' Counted items add one: quantity 2 becomes 3, and colposweight shows 3 plus
                    ' the measure, leaving the measure off when it is "0".
                    Dim quantity = GridView5.GetRowCellValue(i, colQuantity)
                    GridView5.SetRowCellValue(i, colQuantity, quantity + 1)
                    GridView5.SetRowCellValue(i, colposweight, (quantity + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString() <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                End If
                ' Showing the editor on column 2 and then on column 0 before UpdateCurrentRow
                ' commits the edited values on row i. Focus then returns to TextEdit2, and the
                ' search text is selected for the next entry.
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = i
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                Exit Sub

            End If
        Next
        ' New-row path: the tile's price is the default and is kept if the category lookup throws.
        Dim price As Double
        price = GetRowValue(TileView4, TileViewColumn50)

        If CheckEdit1.Checked = True Then
            Try
                Dim categoryPrice = (From i In New DataClasses1DataContext().Multi_PriceMasters
                          Where i.Item = Convert.ToInt32(GetRowValue(TileView4, TileViewColumn37)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode _
                            Order By i.ID Descending).FirstOrDefault()
                ' The entry with the highest ID wins. With none, the message shows and no row is
                ' added.
                If categoryPrice IsNot Nothing Then
                    price = categoryPrice.Price
                Else
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
        Else
            price = GetRowValue(TileView4, TileViewColumn50)
        End If
        ' AddNewRow focuses the new-item row, so the SetFocusedRowCellValue and SetRowValue calls
        ' below all fill that row. A measure of "0" is stored as empty.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView4, TileViewColumn39))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView4, TileViewColumn37))
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView4, TileViewColumn52).ToString() = "0", "", GetRowValue(TileView4, TileViewColumn52)))
        Try
            ' An expiry date in TileViewColumn56 that is now or earlier only warns. A missing or
            ' unparseable date is ignored.
            If Now >= Convert.ToDateTime(GetRowValue(TileView4, TileViewColumn56)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception
        End Try


        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView4, TileViewColumn40))
        If GetRowValue(TileView4, TileViewColumn71) Then
            Dim weight As Double
            Try
                weight = serialtohere()
                weight = weight / 1000
            Catch ex As Exception
                Dim weightForm As New frmCustomWeightAsk(GetRowValue(TileView4, TileViewColumn52))
                Dim weightDialog = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), weightForm)
                weightDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                weightDialog.ShowDialog()
                Dim grams As Integer
                If weightForm.ComboBoxEdit1.Text > 0 Then
                    grams = 1000 * weightForm.ComboBoxEdit1.Text
                Else
                    grams = 0
                End If
                grams = grams + weightForm.ComboBoxEdit2.Text
                If weightForm.TextEdit1.Text = "" Then
                    ' An empty weight box (Close empties it) drops the row just added.
                    GridView5.CancelUpdateCurrentRow()
                    Exit Sub
                End If
                weight = weightForm.TextEdit1.Text
            End Try

            ' These are the same quantity and weight columns as for an existing row, written to
            ' the focused new row.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            ' A counted item starts at quantity 1, shown with its measure in colposweight.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString() <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If

        ' For items priced at sale, the prompt opens with the current price, and whatever is
        ' entered replaces it when it is a number.
        If GetRowValue(TileView4, TileViewColumn70) Then
            Dim priceForm As New ItemQuantity
            priceForm.TextEdit1.Text = price
            priceForm.LabelControl3.Text = "Price"

            Dim priceDialog = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), priceForm)
            priceDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            priceDialog.ShowDialog()
            If IsNumeric(priceForm.TextEdit1.Text) Then price = priceForm.TextEdit1.Text
        End If

        ' colWithoutGSTRate and its _New copy get the price as entered or prompted, before any tax
        ' is taken out below.
        SetRowValue(GridView5, colWithoutGSTRate, price)
        SetRowValue(GridView5, colWithoutGSTRate_New, price)

        Try
            ' When TileViewColumn60 is true the price includes tax, and the base rate is found
            ' with the TileViewColumn42 percentage: a price of 118 at 18 gives 118 / 1.18 = 100.
            ' Any failure, such as a non-numeric rate, leaves both columns at the full price.
            If GetRowValue(TileView4, TileViewColumn60) = True Then
                SetRowValue(GridView5, GridColumn2, price / (1 + (GetRowValue(TileView4, TileViewColumn42) / 100)))
                SetRowValue(GridView5, stablerate, price / (1 + (GetRowValue(TileView4, TileViewColumn42) / 100)))
            Else
                SetRowValue(GridView5, GridColumn2, price)
                SetRowValue(GridView5, stablerate, price)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, price)
            SetRowValue(GridView5, stablerate, price)

        End Try
        ' For weighed rows only GridColumn2 is divided by 1000, so a base rate of 100 becomes 0.1
        ' while stablerate keeps 100.
        If GetRowValue(GridView5, colweightfrommachine) = True Then
            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)
        End If

        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView4, TileViewColumn53))

        SetRowValue(GridView5, colDescription, GetRowValue(TileView4, TileViewColumn54))
        ' colIGST.Tag chooses the tax split. True puts the whole TileViewColumn42 rate in IGST and
        ' sets CGST and SGST to zero. Otherwise the tile's CGST and SGST rates are used and IGST
        ' is zero.
        If colIGST.Tag = True Then
            SetRowValue(GridView5, colIGST, GetRowValue(TileView4, TileViewColumn42))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)
        Else
            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView4, TileViewColumn44))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView4, TileViewColumn43))

        End If

        SetRowValue(GridView5, colCESS, GetRowValue(TileView4, TileViewColumn45))
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        GridView5.GetFocusedRowCellDisplayText(colItem)
        ' This commits the new row. GridLookUpEdit1 is then cleared, where the existing-row path
        ' only selects its text.
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        GridLookUpEdit1.Text = ""
    End Sub
#End Region

End Class
