' Handles a click on a product tile in TileView4 by putting that item on the sale grid GridView5.
' It first looks for a row with the same item. If one is found, its quantity is raised and the
' method returns. Otherwise it works out a price and a quantity, then appends a new row filled
' from the tile's columns: type, names, measure, prices, tax split and cess. The form-level
' strarr, CheckEdit1, LookUpEdit2, _CompanyCode and colIGST.Tag steer the choices. Failures are
' appended to Setting\log.txt under the application's startup folder.
Imports System.IO
Imports System.ServiceModel
Imports RestSharp
Imports System.IO.Ports
Imports Brasatix.Device
Imports BrasatixDevice.BarcodeWithImage
Imports libzkfpcsharp
Imports System.Runtime.InteropServices
Imports System.Configuration
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports Brasatix.BarcodeCreater
Imports JalteNix.com.quanelio
Imports DevExpress.Utils

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Each early Return here leaves the grid untouched, so an unconfirmed dialog or a missing
    ''' category price means the click adds nothing.
    ''' </summary>
    Private Sub TileView4_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView4.ItemClick

        Try
            ' Stays 0 unless a scale reading or a weight dialog sets it, so a weighed item with a
            ' typed quantity in strarr keeps 0 here.
            Dim weight As Double = 0

            ' Holds the unit price for a new row only; the existing-row branch never reads it.
            Dim priceforclick As Double

            ' Stops at the first row whose item matches (the Return at the end of the match), so
            ' duplicate rows for one item are never both updated.
            For i = 0 To GridView5.DataRowCount - 1
                ' Both sides are Object, so the match is a late-bound value comparison of the
                ' tile's item id with the row's colItem.
                If GetRowValue(TileView4, TileViewColumn37) = GridView5.GetRowCellValue(i, colItem) Then

                    ' With category pricing on, this only confirms that the newest
                    ' Multi_PriceMaster row for the item, the category in LookUpEdit2 and the
                    ' company exists; the existing row's price is left as it is.
                    If CheckEdit1.Checked = True Then
                        Try

                            Dim dc As New DataClasses1DataContext
                            Dim dr As Multi_PriceMaster = (From j In dc.Multi_PriceMasters Where j.Item = Convert.ToInt32(GetRowValue(Me.TileView4, Me.TileViewColumn37)) And j.Category_ID = Convert.ToInt32(Me.LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                            ' No price for the selected category stops the click before the
                            ' quantity changes.
                            If dr Is Nothing Then
                                MessageBox.Show("Please Frist Add To Price In This Item")
                                Return
                            End If

                        Catch ex As Exception

                            ' A lookup failure is logged and the quantity update still goes ahead.
                            ' The entry is the full exception text plus the stack trace from its
                            ' last letter "c" onward.
                            Dim logEntry As String = Environment.NewLine & "Pos MultiplePrice Tileview4" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", logEntry)

                        End Try

                    End If

                    ' The tile's TileViewColumn71 flag marks a weighed item, read from the scale
                    ' first and from a dialog if that fails.
                    If GetRowValue(Me.TileView4, Me.TileViewColumn71) Then


                        Try
                            ' Any exception from the scale read, including a failed conversion,
                            ' drops into the dialog fallback below.
                            weight = serialtohere()
                            ' The reading is divided by 1000, so a reading of 1250 gives 1.25.
                            weight = weight / 1000
                            GridView5.SetRowCellValue(i, colQuantity, weight)
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            ' The shown weight joins the number and the row's measure, e.g. 1.25
                            ' and KG give "1.25 KG". The quantity is replaced, not added to.
                            GridView5.SetRowCellValue(i, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(i, colmesure))


                        Catch ex As Exception
                            ' Any failure inside this fallback, such as non-numeric dialog text,
                            ' is swallowed and the row keeps its old quantity, but focus handling
                            ' below still runs.
                            Try
                                ' When strarr has two parts and the second is not empty, that text
                                ' is taken as the quantity and no dialog is shown.
                                If strarr.Count = 2 Then
                                    Dim txtMesure As String = strarr(1)
                                    If txtMesure = "" Then
                                        ' KG or GRAM measures, in any letter case, get the
                                        ' price-aware weight dialog, which is also given the tile
                                        ' price; every other measure gets the generic weight
                                        ' dialog.
                                        If Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "KG" Or Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "GRAM" Then


                                            Dim frm As New FrmPriceWiseWeight(GetRowValue(Me.TileView4, Me.TileViewColumn52), GetRowValue(Me.TileView4, Me.TileViewColumn50))

                                            Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                                Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                                Flyout.ShowDialog()

                                                ' An empty entry means the dialog was left without a
                                                ' weight, so the click ends with the row unchanged;
                                                ' leaving the Using block still disposes the flyout.
                                                If frm.txtKg.Text.ToString = "" Then
                                                    Return
                                                End If

                                                ' The typed weight becomes the row's quantity as
                                                ' entered, with no division by 1000 as for scale
                                                ' readings.
                                                weight = Convert.ToDouble(frm.txtKg.Text)
                                            End Using
                                        Else
                                            ' Only the measure is passed here; the weight is read
                                            ' from TextEdit1 after the dialog closes.
                                            Dim frm As New frmCustomWeightAsk(GetRowValue(Me.TileView4, Me.TileViewColumn52))

                                            Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                                Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                                Flyout.ShowDialog()

                                                Dim totalQty As Integer
                                                If frm.ComboBoxEdit1.Text > 0 Then
                                                    totalQty = 1000 * frm.ComboBoxEdit1.Text
                                                Else
                                                    totalQty = 0
                                                End If

                                                totalQty = totalQty + frm.ComboBoxEdit2.Text

                                                ' As with the KG dialog, an empty weight field
                                                ' cancels the whole click.
                                                If frm.TextEdit1.Text.ToString = "" Then
                                                    Return
                                                End If
                                                weight = Convert.ToDouble(frm.TextEdit1.Text)
                                            End Using
                                        End If

                                        ' A dialog weight is marked with colweightfrommachine =
                                        ' True just like a scale reading, so later code cannot
                                        ' tell them apart.
                                        GridView5.SetRowCellValue(i, colQuantity, weight)
                                        GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                        GridView5.SetRowCellValue(i, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                                    Else
                                        ' The typed text from strarr is stored as is, so it
                                        ' replaces the quantity rather than adding to it.
                                        GridView5.SetRowCellValue(i, colQuantity, txtMesure)
                                        ' The measure is appended only when the row's measure is
                                        ' not the text "0", e.g. "5 PCS" or just "5".
                                        GridView5.SetRowCellValue(i, colposweight, txtMesure.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                                    End If
                                Else

                                    If Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "KG" Or Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "GRAM" Then


                                        Dim frm As New FrmPriceWiseWeight(GetRowValue(Me.TileView4, Me.TileViewColumn52), GetRowValue(Me.TileView4, Me.TileViewColumn50))

                                        Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                            Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                            Flyout.ShowDialog()

                                            If frm.txtKg.Text.ToString = "" Then
                                                Return
                                            End If

                                            weight = Convert.ToDouble(frm.txtKg.Text)
                                        End Using
                                    Else

                                        Dim frm As New frmCustomWeightAsk(GetRowValue(Me.TileView4, Me.TileViewColumn52))

                                        Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                            Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                            Flyout.ShowDialog()

                                            Dim totalQty As Integer
                                            If frm.ComboBoxEdit1.Text > 0 Then
                                                totalQty = 1000 * frm.ComboBoxEdit1.Text
                                            Else
                                                totalQty = 0
                                            End If

                                            totalQty = totalQty + frm.ComboBoxEdit2.Text

                                            If frm.TextEdit1.Text.ToString = "" Then
                                                Return
                                            End If
                                            weight = Convert.ToDouble(frm.TextEdit1.Text)
                                        End Using
                                    End If

                                    GridView5.SetRowCellValue(i, colQuantity, weight)
                                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                    GridView5.SetRowCellValue(i, colposweight, weight.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                                End If
                            Catch ex1 As Exception

                            End Try

                        End Try
                    Else
                        ' A plain item is counted up from its current quantity, e.g. 2 becomes 3.
                        Dim ext As Object = GridView5.GetRowCellValue(i, colQuantity)
                        ' A non-empty second part of strarr overrides the count-up with that exact
                        ' quantity.
                        If strarr.Count = 2 Then
                            Dim txtMesure As String = strarr(1)
                            If txtMesure = "" Then
                                GridView5.SetRowCellValue(i, colQuantity, ext + 1)
                                ' The display text follows the new count, e.g. "3 KG", or just "3"
                                ' when the measure is "0".
                                GridView5.SetRowCellValue(i, colposweight, (ext + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            Else
                                GridView5.SetRowCellValue(i, colQuantity, txtMesure)
                                GridView5.SetRowCellValue(i, colposweight, txtMesure.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            End If
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, ext + 1)
                            GridView5.SetRowCellValue(i, colposweight, (ext + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        End If
                    End If

                    ' Opening the editor on visible column 2 and then on column 0 moves through
                    ' the row before UpdateCurrentRow commits the new cell values.
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()
                    GridView5.UpdateCurrentRow()
                    ' Focus goes back to TextEdit2 so the next input goes there instead of into
                    ' the grid.
                    TextEdit2.Focus()
                    ' On this path the search text in GridLookUpEdit1 is kept but selected, so
                    ' typing replaces it; the new-row path clears it instead.
                    GridLookUpEdit1.SelectAll()

                    ' Ends the click here so the matched item is not also added as a new row
                    ' below.
                    Return
                End If
            Next

            ' Default for a new row is the tile's own price from TileViewColumn50.
            priceforclick = GetRowValue(Me.TileView4, Me.TileViewColumn50)
            ' With category pricing on, the price of the newest Multi_PriceMaster row for item,
            ' category and company replaces the tile price.
            If CheckEdit1.Checked = True Then
                Try
                    Dim dc As New DataClasses1DataContext
                    Dim dr As Multi_PriceMaster = (From i In dc.Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(Me.TileView4, Me.TileViewColumn37)) And i.Category_ID = Convert.ToInt32(Me.LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending Select i).FirstOrDefault
                    If dr IsNot Nothing Then
                        priceforclick = dr.Price
                    Else
                        ' No category price means no row is added.
                        MessageBox.Show("Please Frist Add To Price In This Item")
                        Return
                    End If
                Catch ex As Exception
                    ' If the lookup throws, the failure is logged and the tile price kept in
                    ' priceforclick is used.
                    Dim logEntry As String = Environment.NewLine & "Pos MultiplePrice Tileview4" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", logEntry)
                End Try
            Else
                priceforclick = GetRowValue(Me.TileView4, Me.TileViewColumn50)
            End If

            ' Weighing for a new row follows the same scale-then-dialog order as for an existing
            ' row, but only fills weight; the row is not yet created.
            If GetRowValue(Me.TileView4, Me.TileViewColumn71) Then

                Try
                    weight = serialtohere()
                    ' Same scaling as above, e.g. a reading of 500 gives 0.5.
                    weight = weight / 1000

                Catch ex As Exception
                    Try
                        ' With a non-empty typed quantity in strarr no dialog is shown and weight
                        ' stays 0; that typed quantity is used further down instead.
                        If strarr.Count = 2 Then
                            Dim txtMesure As String = strarr(1)
                            If txtMesure = "" Then
                                ' Same measure test as for existing rows: KG or GRAM picks the
                                ' price-aware dialog.
                                If Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "KG" Or Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "GRAM" Then


                                    Dim frm As New FrmPriceWiseWeight(GetRowValue(Me.TileView4, Me.TileViewColumn52), GetRowValue(Me.TileView4, Me.TileViewColumn50))

                                    Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                        Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        Flyout.ShowDialog()

                                        If frm.txtKg.Text.ToString = "" Then
                                            Return
                                        End If

                                        weight = Convert.ToDouble(frm.txtKg.Text)
                                    End Using
                                Else

                                    Dim frm As New frmCustomWeightAsk(GetRowValue(Me.TileView4, Me.TileViewColumn52))

                                    Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                        Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        Flyout.ShowDialog()

                                        Dim totalQty As Integer
                                        If frm.ComboBoxEdit1.Text > 0 Then
                                            totalQty = 1000 * frm.ComboBoxEdit1.Text
                                        Else
                                            totalQty = 0
                                        End If

                                        totalQty = totalQty + frm.ComboBoxEdit2.Text

                                        If frm.TextEdit1.Text.ToString = "" Then
                                            Return
                                        End If

                                        weight = Convert.ToDouble(frm.TextEdit1.Text)
                                    End Using

                                End If
                            End If
                        Else
                            ' Without a two-part strarr the dialog is always shown when the scale
                            ' read fails.
                            If Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "KG" Or Convert.ToString(GetRowValue(Me.TileView4, Me.TileViewColumn52)).ToUpper = "GRAM" Then


                                Dim frm As New FrmPriceWiseWeight(GetRowValue(Me.TileView4, Me.TileViewColumn52), GetRowValue(Me.TileView4, Me.TileViewColumn50))

                                Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                    Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                    Flyout.ShowDialog()

                                    If frm.txtKg.Text.ToString = "" Then
                                        Return
                                    End If

                                    weight = Convert.ToDouble(frm.txtKg.Text)
                                End Using
                            Else
                                Dim frm As New frmCustomWeightAsk(GetRowValue(Me.TileView4, Me.TileViewColumn52))

                                Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                    Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                    Flyout.ShowDialog()

                                    Dim totalQty As Integer
                                    If frm.ComboBoxEdit1.Text > 0 Then
                                        totalQty = 1000 * frm.ComboBoxEdit1.Text
                                    Else
                                        totalQty = 0
                                    End If

                                    totalQty = totalQty + frm.ComboBoxEdit2.Text

                                    If frm.TextEdit1.Text.ToString = "" Then
                                        Return
                                    End If
                                    weight = Convert.ToDouble(frm.TextEdit1.Text)
                                End Using
                            End If
                        End If
                    Catch ex1 As Exception
                        ' Unlike the existing-row path, a failed fallback here ends the click and
                        ' no row is added.
                        Return
                    End Try

                End Try
            End If
            ' The new row becomes the focused row, so the SetFocusedRowCellValue and SetRowValue
            ' calls below all write into it.
            GridView5.AddNewRow()

            ' The tax-inclusive flag from TileViewColumn59 is copied to the row and also decides
            ' the price calculation further down.
            GridView5.SetFocusedRowCellValue(colType, GetRowValue(Me.TileView4, Me.TileViewColumn39))


            GridView5.SetFocusedRowCellValue(ColSell_Include_Tax, GetRowValue(Me.TileView4, Me.TileViewColumn59))

            GridView5.SetFocusedRowCellValue(colItem, GetRowValue(Me.TileView4, Me.TileViewColumn37))


            GridView5.SetFocusedRowCellValue(ColGujaratiName, GetRowValue(Me.TileView4, Me.GujaratiName4))

            ' A tile measure of "0" is stored as an empty measure.
            GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(Me.TileView4, Me.TileViewColumn52).ToString = "0", "", GetRowValue(Me.TileView4, Me.TileViewColumn52)))

            Try
                ' An expiry date on or before the current time only shows a warning; the row is
                ' still added. A value that cannot convert to a date skips the check silently.
                If Now >= Convert.ToDateTime(GetRowValue(Me.TileView4, Me.TileViewColumn56)) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try

            SetRowValue(GridView5, GridColumn1, GetRowValue(Me.TileView4, Me.TileViewColumn40))

            ' Quantity priority for a new row: non-empty typed text from strarr, then the weight
            ' for weighed items, then 1.
            If strarr.Count = 2 Then
                Dim txtMesure As String = strarr(1)
                If txtMesure = "" Then

                    If GetRowValue(Me.TileView4, Me.TileViewColumn71) Then
                        ' Both the scale reading and a dialog weight land here and are flagged
                        ' with colweightfrommachine.
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))

                    Else
                        ' A plain item starts at quantity 1, shown for example as "1 KG".
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))

                    End If
                Else
                    ' The typed text is stored as the quantity even for weighed items, which is
                    ' why weight may stay 0 above.
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, txtMesure)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, txtMesure.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If
            Else


                If GetRowValue(Me.TileView4, Me.TileViewColumn71) Then

                    ' Same weighed-item handling as the two-part case, used when strarr does not
                    ' have two parts.
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, weight)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))

                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))

                End If

            End If

            ' A true TileViewColumn70 asks for the price, prefilled with the tile or category
            ' price. The entered text, when it is a number, becomes the price for this line.
            If GetRowValue(Me.TileView4, Me.TileViewColumn70) Then

                Dim frm As New ItemQuantity
                frm.TextEdit1.Text = priceforclick
                frm.LabelControl3.Text = "Price"
                Using Flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                    Flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                    Flyout.ShowDialog()
                    Dim enteredPrice As Double
                    If Double.TryParse(frm.TextEdit1.Text, enteredPrice) Then
                        priceforclick = enteredPrice
                    End If
                End Using
            End If

            ' Both columns get the final unit price after any category lookup and any price typed
            ' in the prompt above.
            SetRowValue(GridView5, colWithoutGSTRate, priceforclick)
            SetRowValue(GridView5, colWithoutGSTRate_New, priceforclick)

            Try
                ' A failure anywhere in this calculation, such as a non-numeric rate, falls back
                ' to the raw price in the Catch below.
                If GetRowValue(Me.TileView4, Me.TileViewColumn59) = True Then
                    Dim sellingpricewithoutgst As Double = 0
                    Dim gstamt As Double = 0

                    ' With tax-inclusive prices, the discount (TileViewColumn53) is taken off the
                    ' price before the tax is divided out, then added back once, whatever the
                    ' quantity. For example, price 118, discount 10 and rate 18 give
                    ' gstamt = 108 / 1.18 = 91.525 and the rate round(10 + 91.525, 2) = 101.53.
                    gstamt = Convert.ToDouble(priceforclick - GetRowValue(Me.TileView4, Me.TileViewColumn53)) / (1 + Convert.ToDouble(GetRowValue(Me.TileView4, Me.TileViewColumn42)) / 100)
                    sellingpricewithoutgst = Math.Round(Convert.ToDouble(GetRowValue(Me.TileView4, Me.TileViewColumn53)) + gstamt, 2)
                    ' GridColumn2 and stablerate always receive the same value, here the rounded
                    ' figure as a string.
                    SetRowValue(GridView5, GridColumn2, sellingpricewithoutgst.ToString)
                    SetRowValue(GridView5, stablerate, sellingpricewithoutgst.ToString)


                Else
                    ' A price that excludes tax is copied unchanged, as a number.
                    SetRowValue(GridView5, GridColumn2, priceforclick)
                    SetRowValue(GridView5, stablerate, priceforclick)
                End If
            Catch ex As Exception
                ' Same values as the non-inclusive case, so a bad tax rate behaves as if the price
                ' excluded tax.
                SetRowValue(GridView5, GridColumn2, priceforclick)          'price with tax
                SetRowValue(GridView5, stablerate, priceforclick)          'stableprice
            End Try

            ' TileViewColumn53 goes into GridColumn3, the same value that is taken off and added
            ' back in the tax-inclusive formula.
            SetRowValue(GridView5, GridColumn3, GetRowValue(Me.TileView4, Me.TileViewColumn53))   'Purchase price
            SetRowValue(GridView5, colDescription, GetRowValue(Me.TileView4, Me.TileViewColumn54))   'description


            ' colIGST.Tag picks the tax split: True puts the full rate from TileViewColumn42 into
            ' IGST with CGST and SGST at 0; otherwise IGST is 0 and CGST and SGST take their own
            ' tile columns.
            If colIGST.Tag = True Then
                SetRowValue(GridView5, colIGST, GetRowValue(Me.TileView4, Me.TileViewColumn42))
                SetRowValue(GridView5, colCGST, 0)
                SetRowValue(GridView5, colSGST, 0)
            Else
                SetRowValue(GridView5, colIGST, 0)
                SetRowValue(GridView5, colCGST, GetRowValue(Me.TileView4, Me.TileViewColumn44))
                SetRowValue(GridView5, colSGST, GetRowValue(Me.TileView4, Me.TileViewColumn43))
            End If
            ' Cess is copied in both cases, independent of the IGST choice.
            SetRowValue(GridView5, colCESS, GetRowValue(Me.TileView4, Me.TileViewColumn45))

            ' Reassigning the focused handle to itself keeps the new row focused while the editor
            ' steps through visible columns 2 and 0, as on the existing-row path.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.GetFocusedRowCellDisplayText(colItem)
            ' Commits the new row so its values are kept before focus moves out of the grid.
            GridView5.UpdateCurrentRow()
            TextEdit2.Focus()
            ' Clears the item search box so the next search starts empty.
            GridLookUpEdit1.Text = ""


        Catch ex As Exception
            ' The outer log uses only the exception message, not the full text, followed by the
            ' stack trace from its last "c"; the click then ends without further changes.
            Dim logEntry As String = Environment.NewLine & "POS TILEVIEW4_ITEMCLICK" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", logEntry)

        End Try

    End Sub

End Class
