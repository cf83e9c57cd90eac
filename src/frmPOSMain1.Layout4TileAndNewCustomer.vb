' Turns a tap on a product tile in TileView5 into a sale line in GridView5, and opens a form for
' adding a business record. A tapped item that already has a line gets that line updated: its
' quantity goes up by one, or its weight is replaced. A new item gets a new line, with its rate,
' tax split, measure and description copied from the tile. CheckEdit1 turns on category pricing
' from Multi_PriceMasters, filtered by the LookUpEdit2 category and _CompanyCode. Weighed items
' get their quantity from serialtohere, or from a manual weight dialog when that call throws.
Imports System.Data.SqlClient
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Imports System.Drawing.Printing
Imports Workstation.ServiceModel.Ua
Imports Workstation.ServiceModel.Ua.Channels
Imports Newtonsoft.Json
Imports Http_Listener.ServerRequest
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Looks for a line with the same item first and returns as soon as it has updated one, so an
    ''' item gets a new line only when no existing line matches.
    ''' </summary>
    Private Sub TileView5_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView5.ItemClick
        For rowIndex As Integer = 0 To GridView5.DataRowCount - 1
            If GetRowValue(TileView5, TileViewColumn73) = GridView5.GetRowCellValue(rowIndex, colItem) Then
                If CheckEdit1.Checked = True Then
                    Try
                        ' On an existing line the category price is only checked, not applied, so
                        ' that a line can't be bumped without a price. If the query throws, the
                        ' error is swallowed and the tap goes on.
                        Dim categoryPrice = New DataClasses1DataContext().Multi_PriceMasters.Where(Function(j) j.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode).OrderByDescending(Function(j) j.ID).Select(Function(j) j).FirstOrDefault
                        If categoryPrice Is Nothing Then
                            MessageBox.Show("Please Frist Add To Price In This Item")
                            Return
                        End If
                    Catch ex As Exception

                    End Try
                End If
                ' TileViewColumn107 marks a weighed item. Its quantity is set to the read weight
                ' rather than increased.
                If GetRowValue(TileView5, TileViewColumn107) Then
                    Dim weight As Double
                    Try
                        weight = serialtohere()
                        ' The value from serialtohere is divided by 1000, so a reading of 1250
                        ' becomes a quantity of 1.25.
                        weight = weight / 1000
                    Catch ex As Exception
                        ' Any exception from serialtohere or the division falls through to this
                        ' manual dialog. The dialog is pre-filled with the tile's measure from
                        ' TileViewColumn88.
                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                        Dim dialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                        dialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                        dialog.ShowDialog()
                        Dim grams As Integer
                        If frm.ComboBoxEdit1.Text > 0 Then
                            grams = 1000 * frm.ComboBoxEdit1.Text
                        Else
                            grams = 0
                        End If
                        grams = grams + frm.ComboBoxEdit2.Text
                        ' An empty weight box (Close empties it) cancels the tap and the line stays as it was.
                        If frm.TextEdit1.Text = "" Then Exit Sub
                        weight = frm.TextEdit1.Text
                    End Try
                    ' The weight replaces the old quantity instead of adding to it. The line is
                    ' flagged as weighed, and the display text pairs the weight with the line's
                    ' measure.
                    GridView5.SetRowCellValue(rowIndex, colQuantity, weight)
                    GridView5.SetRowCellValue(rowIndex, colweightfrommachine, True)
                    GridView5.SetRowCellValue(rowIndex, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(rowIndex, colmesure))
                Else
                    Dim qty = GridView5.GetRowCellValue(rowIndex, colQuantity)
                    GridView5.SetRowCellValue(rowIndex, colQuantity, qty + 1)
                    ' A measure of "0" shows the bare count. For example, a quantity of 2 with
                    ' measure "kg" becomes 3 and shows "3 kg", while with measure "0" it shows
                    ' "3".
                    GridView5.SetRowCellValue(rowIndex, colposweight, (qty + 1).ToString + IIf(GridView5.GetRowCellValue(rowIndex, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(rowIndex, colmesure), ""))
                End If
                ' Opens the editor on visible column 2, then on column 0, before UpdateCurrentRow
                ' commits the changed cells.
                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                GridView5.ShowEditor()
                GridView5.FocusedRowHandle = rowIndex
                GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                GridView5.ShowEditor()
                GridView5.UpdateCurrentRow()
                TextEdit2.Focus()
                GridLookUpEdit1.SelectAll()
                Return
            End If
        Next

        ' The default rate is TileViewColumn86. With category pricing on, it is replaced by the
        ' newest matching price, picked by the highest ID.
        Dim rate As Double = GetRowValue(TileView5, TileViewColumn86)
        If CheckEdit1.Checked = True Then
            Try
                Dim categoryPrice = New DataClasses1DataContext().Multi_PriceMasters.Where(Function(j) j.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode).OrderByDescending(Function(j) j.ID).Select(Function(j) j).FirstOrDefault
                If categoryPrice IsNot Nothing Then
                    rate = categoryPrice.Price
                Else
                    ' A missing category price stops the tap before any row is added.
                    MessageBox.Show("Please Frist Add To Price In This Item")
                    Return
                End If

            Catch ex As Exception

            End Try
        Else
            rate = GetRowValue(TileView5, TileViewColumn86)
        End If
        ' AddNewRow leaves the new row focused. Every focused-row write below targets it until
        ' UpdateCurrentRow.
        GridView5.AddNewRow()
        GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView5, TileViewColumn75))
        GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView5, TileViewColumn73))
        ' A measure of "0" on the tile is stored as an empty string on the line.
        GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView5, TileViewColumn88).ToString = "0", "", GetRowValue(TileView5, TileViewColumn88)))
        Try
            ' A date that is empty or can't be converted throws and is ignored, so no expiry
            ' warning is shown.
            If Now >= Convert.ToDateTime(GetRowValue(TileView5, TileViewColumn92)) Then
                Msg("W:Keep in mind that item date has been expired!")
            End If
        Catch ex As Exception

        End Try
        SetRowValue(GridView5, GridColumn1, GetRowValue(TileView5, TileViewColumn76))
        If GetRowValue(TileView5, TileViewColumn107) Then
            Dim weight As Double
            Try
                weight = serialtohere()
                weight = weight / 1000
            Catch ex As Exception
                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                Dim dialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                dialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                dialog.ShowDialog()
                Dim grams As Integer
                If frm.ComboBoxEdit1.Text > 0 Then
                    grams = 1000 * frm.ComboBoxEdit1.Text
                Else
                    grams = 0
                End If
                grams = grams + frm.ComboBoxEdit2.Text
                ' By now the new row already exists, so it is cancelled rather than left empty.
                If frm.TextEdit1.Text = "" Then
                    ' An empty weight box (Close empties it) drops the row just added.
                    GridView5.CancelUpdateCurrentRow()
                    Exit Sub
                End If
                weight = frm.TextEdit1.Text
            End Try
            ' A weighed item starts with its weight as its quantity. Any other item starts at 1.
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
        Else
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
        End If
        ' TileViewColumn106 marks an item priced at the counter. The prompt is pre-filled with the
        ' rate worked out so far, and an entered number replaces it.
        If GetRowValue(TileView5, TileViewColumn106) Then
            Dim frm As New ItemQuantity
            frm.TextEdit1.Text = rate
            frm.LabelControl3.Text = "Price"
            Dim dialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
            dialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            dialog.ShowDialog()
            ' A non-numeric or empty entry keeps the pre-filled rate.
            If IsNumeric(frm.TextEdit1.Text) Then rate = frm.TextEdit1.Text
        End If
        SetRowValue(GridView5, colWithoutGSTRate, rate)
        SetRowValue(GridView5, colWithoutGSTRate_New, rate)
        Try
            ' When TileViewColumn95 is True, TileViewColumn78 is taken off the rate as an included
            ' tax percent. For example, a rate of 118 at 18 gives 118 / 1.18 = 100 in GridColumn2
            ' and stablerate.
            If GetRowValue(TileView5, TileViewColumn95) = True Then
                SetRowValue(GridView5, GridColumn2, rate / (1 + (GetRowValue(TileView5, TileViewColumn78) / 100)))
                SetRowValue(GridView5, stablerate, rate / (1 + (GetRowValue(TileView5, TileViewColumn78) / 100)))
            Else
                SetRowValue(GridView5, GridColumn2, rate)
                SetRowValue(GridView5, stablerate, rate)
            End If
        Catch ex As Exception
            SetRowValue(GridView5, GridColumn2, rate)
            SetRowValue(GridView5, stablerate, rate)

        End Try
        ' Reads the weighed flag set above. On weighed lines GridColumn2 is scaled down by 1000,
        ' so 100 becomes 0.1.
        If GetRowValue(GridView5, colweightfrommachine) = True Then

            SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, GridColumn2) / 1000)

        End If


        SetRowValue(GridView5, GridColumn3, GetRowValue(TileView5, TileViewColumn89))
        SetRowValue(GridView5, colDescription, GetRowValue(TileView5, TileViewColumn90))
        ' colIGST.Tag chooses the tax split. When True, IGST takes the full percent from
        ' TileViewColumn78 and CGST and SGST are zero. Otherwise IGST is zero and CGST and SGST
        ' take TileViewColumn80 and TileViewColumn79.
        If colIGST.Tag = True Then

            SetRowValue(GridView5, colIGST, GetRowValue(TileView5, TileViewColumn78))
            SetRowValue(GridView5, colCGST, 0)
            SetRowValue(GridView5, colSGST, 0)

        Else

            SetRowValue(GridView5, colIGST, 0)
            SetRowValue(GridView5, colCGST, GetRowValue(TileView5, TileViewColumn80))
            SetRowValue(GridView5, colSGST, GetRowValue(TileView5, TileViewColumn79))

        End If
        SetRowValue(GridView5, colCESS, GetRowValue(TileView5, TileViewColumn81))
        ' Runs the same editor sequence as the update path, then commits the new row.
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(2)
        GridView5.ShowEditor()
        GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
        GridView5.FocusedColumn = GridView5.VisibleColumns(0)
        GridView5.ShowEditor()
        GridView5.GetFocusedRowCellDisplayText(colItem)
        GridView5.UpdateCurrentRow()
        TextEdit2.Focus()
        ' The update path only selects the lookup text, but a new line clears it.
        GridLookUpEdit1.Text = ""


    End Sub
    ''' <summary>
    ''' Adds a row and sets its item cell to the fixed value 1075. No other cells are filled.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs)
        GridView5.AddNewRow()
        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colItem, 1075)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Opens New_Business in NewRow mode with 0, then refills the Business table for
        ' _CompanyCode, so controls bound to it see a newly added business.
        Child(New New_Business(Mode.NewRow, 0), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

End Class
