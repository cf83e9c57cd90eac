' Handles a click on an item tile in the point-of-sale screen by putting that item into the bill
' grid GridView5, with the quantity set from the weight held in Gblautodetectweight. If the item
' is already in the grid, only that row's quantity and weight text are replaced. Otherwise a new
' row is built from the tile's columns: the price (taken from the tile, the multi-price table or a
' prompt), the tax rates, the discount and the description. Failures are appended to
' Setting\log.txt under the startup folder and are not shown to the user.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraLayout
Imports System.IO

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub TileView6_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView6.ItemClick
        Try

            Dim price As Double

            ' Scans the rows already in the grid for one whose Item cell equals the clicked tile's
            ' id6 value, so the same item is not added to the bill twice.
            For i = 0 To GridView5.DataRowCount - 1
                If GetRowValue(Me.TileView6, id6) = GridView5.GetRowCellValue(i, colItem) Then


                    ' When multi-price mode is on, the click is refused unless a price record
                    ' exists for this item, the category chosen in LookUpEdit2 and the current
                    ' company.
                    If CheckEdit1.Checked = True Then
                        Try
                            Dim db As New DataClasses1DataContext
                            ' Records are ordered by ID descending, so FirstOrDefault returns the
                            ' newest matching record, or Nothing if none match.
                            Dim MPi = (From j In db.Multi_PriceMasters
                                         Where j.Item = Convert.ToInt32(GetRowValue(TileView6, id6)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode
                                         Order By j.ID Descending
                                         Select j).FirstOrDefault
                            If MPi Is Nothing Then
                                MessageBox.Show("Please Frist Add To Price In This Item")
                                Exit Sub
                            End If


                        Catch ex As Exception
                            ' A database error here is only logged, and the existing row is still
                            ' updated below.
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiPrice tileview6" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try
                    End If
                    ' The quantity is overwritten with the detected weight, not added to it; a
                    ' second click with 0.5 on the scale leaves 0.5.
                    GridView5.SetRowCellValue(i, colQuantity, Gblautodetectweight)
                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                    ' Builds the shown weight text from the weight and the row's measure, for
                    ' example 1.25 and "KG" give "1.25 KG".
                    GridView5.SetRowCellValue(i, colposweight, (Gblautodetectweight.ToString & " ") + GridView5.GetRowCellValue(i, colmesure))


                    ' Opening the editor on the third visible column and then on the first leaves
                    ' the row focused on its first column before UpdateCurrentRow commits the
                    ' edits.
                    GridView5.FocusedRowHandle = i

                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)

                    GridView5.ShowEditor()

                    GridView5.FocusedRowHandle = i

                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)

                    GridView5.ShowEditor()

                    GridView5.UpdateCurrentRow()

                    Me.TextEdit2.Focus()

                    GridLookUpEdit1.SelectAll()
                    ' Leaving here keeps the matched item from also being added as a new row.
                    Exit Sub
                End If
            Next
            ' The tile's selling price is the default, and it is the price used when multi-price
            ' mode is off.
            price = GetRowValue(Me.TileView6, SellingPrice6)
            If CheckEdit1.Checked = True Then
                Try
                    Dim db As New DataClasses1DataContext

                    Dim mpi = (From i In db.Multi_PriceMasters
                                 Where i.Item = Convert.ToInt32(GetRowValue(TileView6, id6)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode
                                 Order By i.ID Descending
                                 Select i).FirstOrDefault
                    ' A matching record replaces the tile price; with no record the method returns
                    ' before any row is added.
                    If mpi Is Nothing = False Then
                        price = mpi.Price
                    Else
                        MessageBox.Show("Please Frist Add To Price In This Item")
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' If the lookup throws, price keeps the tile's selling price and the new row
                    ' is still added.
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiplePrice TileView6" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            Else
                price = GetRowValue(Me.TileView6, SellingPrice6)
            End If


            ' AddNewRow focuses the new row, so the SetFocusedRowCellValue calls that follow fill
            ' that row.
            GridView5.AddNewRow()


            GridView5.SetFocusedRowCellValue(colType, GetRowValue(Me.TileView6, Type6))
            GridView5.SetFocusedRowCellValue(ColSell_Include_Tax, GetRowValue(Me.TileView6, SellIncludeTax6))
            GridView5.SetFocusedRowCellValue(colItem, GetRowValue(Me.TileView6, id6))
            GridView5.SetFocusedRowCellValue(ColGujaratiName, GetRowValue(Me.TileView6, GujaratiName6))
            ' A measure of "0" is stored as an empty string, so the weight text reads "1.25 " and
            ' not "1.25 0".
            GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(Me.TileView6, Measure6).ToString = "0", "", GetRowValue(Me.TileView6, Measure6)))
            Dim TestDateTime As DateTime
            Try
                TestDateTime = Now
                ' A MinValue date counts as having no expiry, and a value that cannot be converted
                ' is skipped by the empty Catch, so only a real past date gives the warning.
                Dim expdate As DateTime = Convert.ToDateTime(GetRowValue(TileView6, ExpireDate6))
                If expdate <> DateTime.MinValue AndAlso TestDateTime >= expdate Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception
            End Try

            SetRowValue(GridView5, GridColumn1, GetRowValue(Me.TileView6, HSNSAC6))


            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Gblautodetectweight)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, (Gblautodetectweight.ToString & " ") + GridView5.GetFocusedRowCellValue(colmesure))


            ' For items whose rate can be edited, a modal flyout prefilled with the current price
            ' asks for the rate before it is stored.
            If GetRowValue(Me.TileView6, RateEditable6) Then
                Dim frm As New ItemQuantity

                frm.TextEdit1.Text = price
                frm.LabelControl3.Text = "Price"
                Dim form As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                form.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                form.ShowDialog()
                ' A number left in the box becomes the price; other text keeps the prefilled price.
                If IsNumeric(frm.TextEdit1.Text) Then price = frm.TextEdit1.Text
            End If

            ' Both without-GST rate columns get the final price, before any tax is taken out.
            SetRowValue(GridView5, colWithoutGSTRate, price)
            SetRowValue(GridView5, colWithoutGSTRate_New, price)
            Try

                If GetRowValue(Me.TileView6, SellIncludeTax6) = True Then
                    Dim newRate As Double = 0, preTaxPrice As Double = 0

                    ' Takes the tax out of the discounted price: price 118, discount 5 and IGST 18
                    ' give (118 - 5) / 1.18 = 95.7627.
                    preTaxPrice = Convert.ToDouble((price - GetRowValue(Me.TileView6, Discount6))) / (1 + ((Convert.ToDouble(GetRowValue(TileView6, IGST6))) / 100))

                    ' The discount is added back once to that base and rounded to two places,
                    ' whatever the quantity: 5 + 95.7627 = 100.76.
                    newRate = Math.Round(Convert.ToDouble(GetRowValue(Me.TileView6, Discount6)) + preTaxPrice, 2)


                    SetRowValue(GridView5, GridColumn2, newRate.ToString)
                    SetRowValue(GridView5, stablerate, newRate.ToString)

                Else
                    SetRowValue(GridView5, GridColumn2, price)
                    SetRowValue(GridView5, stablerate, price)
                End If
            Catch ex As Exception
                ' If the tax calculation throws, for example on a discount or IGST value that
                ' cannot be converted, the rate falls back to the unadjusted price.
                SetRowValue(GridView5, GridColumn2, price)
                SetRowValue(GridView5, stablerate, price)
            End Try

            SetRowValue(GridView5, GridColumn3, GetRowValue(Me.TileView6, Discount6))

            SetRowValue(GridView5, colDescription, GetRowValue(Me.TileView6, Description6))
            ' The Tag of colIGST decides how tax is split: True stores the whole IGST and zeroes
            ' CGST and SGST, otherwise IGST is zero and the tile's CGST and SGST are used.
            If colIGST.Tag = True Then
                SetRowValue(GridView5, colIGST, GetRowValue(Me.TileView6, IGST6))
                SetRowValue(GridView5, colCGST, 0)
                SetRowValue(GridView5, colSGST, 0)
            Else
                SetRowValue(GridView5, colIGST, 0)
                SetRowValue(GridView5, colCGST, GetRowValue(Me.TileView6, CGST6))
                SetRowValue(GridView5, colSGST, GetRowValue(Me.TileView6, SGST6))
            End If
            SetRowValue(GridView5, colCESS, GetRowValue(Me.TileView6, CESS6))

            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            ' Uses the same editor sequence as for an existing row so that the new row is
            ' committed by UpdateCurrentRow.
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)

            GridView5.ShowEditor()


            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            GridView5.FocusedColumn = GridView5.VisibleColumns(0)

            GridView5.ShowEditor()

            Dim rowid = GridView5.GetFocusedRowCellDisplayText(colItem)

            GridView5.UpdateCurrentRow()

            ' Moves focus back to TextEdit2 so the next entry can start without a mouse click.
            Me.TextEdit2.Focus()

        Catch ex As Exception
            ' Errors here are logged with the tile-click tag and the message only, and any values
            ' already set on the new row stay in place.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS TILEVIEW6_ITEMCLICK" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
