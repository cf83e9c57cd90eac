' Handles a click on a product tile by putting that item on the bill in GridView5. If a bill row
' for the item already exists, only that row's quantity is changed and the handler exits.
' Otherwise a new row is added and filled with price, tax, discount and quantity values. Quantity
' comes from a scale reading (lastString under readLock, or serialtohere()), a manual weight
' dialog, the text in strarr(1), or a count of one. The price is the tile's selling price, or the
' newest Multi_PriceMasters price for the category when CheckEdit1 is on; the cashier may then
' override it. Errors are appended to log.txt in the Setting folder under the startup path.
Imports System.Configuration
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTab
Imports Http_Listener
Imports Newtonsoft.Json
Imports WebSocket4Net
Imports DevExpress.Spreadsheet.Model
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports System.IO
Imports DevExpress.Utils

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The method has two paths. The loop updates a matching existing row and then exits. Falling
    ''' through the loop means the item is not on the bill yet, so a new row is built. Every Exit
    ''' Sub before AddNewRow leaves the bill unchanged.
    ''' </summary>
    Private Sub TileView1_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemClick
        Try

            ' Both paths share this value. It stays 0 unless a weight is read from the scale or
            ' typed into a dialog.
            Dim quantity As Double = 0
            ' Rows are matched on item id, and only the first match is handled because of the Exit
            ' Sub at the end of the If block.
            For i = 0 To GridView5.DataRowCount - 1
                If GetRowValue(TileView1, colid1) = GridView5.GetRowCellValue(i, colItem) Then
                    ' With CheckEdit1 on, a category price must exist for this item, the category
                    ' in LookUpEdit2 and _CompanyCode. On this path the lookup only checks that
                    ' the price exists; the existing row's rate is not changed. A lookup error is
                    ' logged and the click carries on.
                    If CheckEdit1.Checked Then
                        Try

                            Dim categoryPrice = (From j In (New DataClasses1DataContext()).Multi_PriceMasters Where (j.Item = Convert.ToInt32(GetRowValue(TileView1, colid1))) And (j.Category_ID = (Convert.ToInt32(LookUpEdit2.EditValue))) And (j.Company_Code = _CompanyCode) Order By j.ID Descending Select j).FirstOrDefault
                            If categoryPrice Is Nothing Then
                                MessageBox.Show("Please Frist Add To Price In This Item")
                                Exit Sub
                            End If
                        Catch ex As Exception
                            ' The log entry holds a label, the exception text and the stack trace
                            ' from its last "c" onward.
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiPrice tileview1" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try
                    End If
                    ' Weighed items take their quantity from the scale first. If no reading is
                    ' available, an exception moves control to the Catch, which falls back to
                    ' manual entry.
                    If GetRowValue(TileView1, colAskWeight) Then
                        Try
                            ' With CheckEdit3 on, the last reading stored in lastString is used.
                            ' It is copied under readLock so the read does not overlap other code
                            ' that takes the same lock.
                            If CheckEdit3.Checked = True Then
                                Dim serialno As String = "0"
                                SyncLock readLock
                                    serialno = lastString.Trim()
                                End SyncLock
                                ' A reading of "00000" counts as no weight. Throwing here sends
                                ' control to the manual-entry Catch below.
                                If serialno Is Nothing Or serialno = "00000" Then
                                    Throw New Exception("No")
                                End If
                                ' CheckEdit4 selects the unit. Example: reading "01250" gives 1250
                                ' when checked, or 1250 / 1000 = 1.25 when unchecked, and that
                                ' value is also shown in txtWeightDisplay.
                                If CheckEdit4.Checked Then
                                    Me.txtWeightDisplay.Text = serialno
                                    quantity = CDbl(serialno)
                                Else
                                    txtWeightDisplay.Text = (CDbl(serialno) / 1000)
                                    quantity = CDbl(serialno) / 1000
                                End If
                            Else

                                quantity = CDbl(serialtohere())
                                If CheckEdit4.Checked Then
                                    quantity = Convert.ToDouble(quantity)
                                Else
                                    quantity /= 1000
                                End If

                            End If
                            ' ProcessDataAsync receives the item name only after a reading
                            ' succeeded. If it throws, the manual path runs instead.
                            ProcessDataAsync(GetRowValue(TileView1, colItemName))

                            ' The row is overwritten with the weight, not added to, and is flagged
                            ' as weighed. posweight becomes text such as "1.25 KG".
                            GridView5.SetRowCellValue(i, colQuantity, Convert.ToDouble(quantity))
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            GridView5.SetRowCellValue(i, colposweight, Convert.ToDouble(quantity).ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                        Catch exp As Exception
                            ' Manual entry path. Any error inside it, for example non-numeric
                            ' dialog text, is swallowed and the existing row is left unchanged.
                            Try
                                ' When strarr has two entries, an empty second entry means no
                                ' quantity was given, so the cashier is asked. A non-empty second
                                ' entry is used directly as the quantity.
                                If strarr.Count = 2 Then
                                    Select Case strarr(1)
                                        Case ""
                                            ' Units KG or GRAM, in any letter case, open
                                            ' FrmPriceWiseWeight with the measure and the selling
                                            ' price. Any other unit opens frmCustomWeightAsk.
                                            ' ShowDialog blocks until the popup closes.
                                            If Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "GRAM" Then
                                                Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView1, colMeasure), GetRowValue(TileView1, colSellingPrice))
                                                Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                                flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                                flyoutDialog.ShowDialog()
                                                ' Empty text means the popup was closed without
                                                ' input, so the handler exits without touching the
                                                ' row.
                                                If frm.txtKg.Text.ToString() = "" Then
                                                    Exit Sub
                                                End If
                                                quantity = Convert.ToDouble(frm.txtKg.Text)
                                            Else
                                                ' For other units, the quantity written to the row
                                                ' comes only from TextEdit1 of this dialog.
                                                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                                                Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                                flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                                flyoutDialog.ShowDialog()
                                                Dim oGram As Integer
                                                If frm.ComboBoxEdit1.Text > 0 Then
                                                    oGram = 1000 * frm.ComboBoxEdit1.Text
                                                Else
                                                    oGram = 0
                                                End If
                                                oGram = oGram + frm.ComboBoxEdit2.Text

                                                If frm.TextEdit1.Text.ToString() = "" Then
                                                    Exit Sub
                                                End If
                                                quantity = Convert.ToDouble(frm.TextEdit1.Text)
                                            End If
                                            GridView5.SetRowCellValue(i, colQuantity, Convert.ToDouble(quantity))
                                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                            GridView5.SetRowCellValue(i, colposweight, Convert.ToDouble(quantity).ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                                        ' A non-empty strarr(1) replaces the quantity as given.
                                        ' colweightfrommachine is not set here. posweight appends
                                        ' the measure unless the measure is "0".
                                        Case Else
                                            GridView5.SetRowCellValue(i, colQuantity, strarr(1))
                                            GridView5.SetRowCellValue(i, colposweight, (CStr(strarr(1)).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), "")))
                                    End Select
                                Else
                                    ' When strarr does not hold two entries, the cashier is always
                                    ' asked for the weight, using the same dialogs chosen by unit.
                                    If Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "GRAM" Then
                                        Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView1, colMeasure), GetRowValue(TileView1, colSellingPrice))
                                        Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                        flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                        flyoutDialog.ShowDialog()
                                        If frm.txtKg.Text.ToString() = "" Then
                                            Exit Sub
                                        End If
                                        quantity = Convert.ToDouble(frm.txtKg.Text)
                                    Else
                                        Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                                        Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                        flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                        flyoutDialog.ShowDialog()
                                        Dim oGram As Integer
                                        If frm.ComboBoxEdit1.Text > 0 Then
                                            oGram = 1000 * frm.ComboBoxEdit1.Text
                                        Else
                                            oGram = 0
                                        End If
                                        oGram = oGram + frm.ComboBoxEdit2.Text

                                        If frm.TextEdit1.Text.ToString() = "" Then
                                            Exit Sub
                                        End If
                                        quantity = Convert.ToDouble(frm.TextEdit1.Text)
                                    End If
                                    GridView5.SetRowCellValue(i, colQuantity, quantity)
                                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                    GridView5.SetRowCellValue(i, colposweight, (quantity.ToString() + " " + GridView5.GetRowCellValue(i, colmesure)))
                                End If
                            Catch exp1 As Exception

                            End Try
                        End Try
                    Else


                        ' For items that are not weighed, the quantity is read as an Object and
                        ' added to late-bound. Example: 3 becomes 4.
                        Dim qty As Object = GridView5.GetRowCellValue(i, colQuantity)

                        ' A non-empty strarr(1) replaces the count instead of adding to it.
                        ' Example: a row holding 3 with strarr(1) = "5" becomes 5, not 8.
                        Select Case strarr.Count
                            Case 2
                                Select Case strarr(1)
                                    Case ""
                                        GridView5.SetRowCellValue(i, colQuantity, qty + 1)
                                        GridView5.SetRowCellValue(i, colposweight, ((qty + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), "")))

                                    Case Else
                                        GridView5.SetRowCellValue(i, colQuantity, strarr(1))
                                        GridView5.SetRowCellValue(i, colposweight, ((CStr(strarr(1)).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))))
                                End Select
                            Case Else
                                GridView5.SetRowCellValue(i, colQuantity, qty + 1)
                                GridView5.SetRowCellValue(i, colposweight, ((qty + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), "")))
                        End Select
                    End If
                    ' Focus moves across two cells with the editor opened each time.
                    ' UpdateCurrentRow then commits the edited row, and keyboard focus goes to
                    ' TextEdit2 with GridLookUpEdit1's text selected.
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()

                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()
                    GridView5.UpdateCurrentRow()
                    TextEdit2.Focus()
                    GridLookUpEdit1.SelectAll()
                    ' Stopping here keeps the item from also getting a second, new row.
                    Exit Sub
                End If
            Next
            ' New-item path. sprice starts as the tile's selling price.
            Dim sprice As Double = GetRowValue(TileView1, colSellingPrice)
            If CheckEdit1.Checked Then
                Try

                    ' The category price with the highest ID wins. If none exists, the click is
                    ' refused before any row is added. A lookup error is logged and the tile price
                    ' is kept.
                    Dim categoryPrice = (From i In (New DataClasses1DataContext()).Multi_PriceMasters Where (i.Item = Convert.ToInt32(GetRowValue(TileView1, colid1))) And (i.Category_ID = (Convert.ToInt32(LookUpEdit2.EditValue))) And (i.Company_Code = _CompanyCode) Order By i.ID Descending Select i).FirstOrDefault
                    If categoryPrice IsNot Nothing Then
                        sprice = categoryPrice.Price
                    Else
                        MessageBox.Show("Please Frist Add To Price In This Item")
                        Exit Sub
                    End If

                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiplePrice Tileview1" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            Else
                sprice = GetRowValue(TileView1, colSellingPrice)
            End If

            ' Weighing for a new item follows the existing-row logic. The difference is that
            ' quantity is only stored here and written after AddNewRow.
            If GetRowValue(TileView1, colAskWeight) Then
                Try
                    If CheckEdit3.Checked = True Then
                        Dim serialno As String = "0"
                        SyncLock readLock
                            serialno = lastString.Trim()
                        End SyncLock
                        ' As above, "00000" forces the manual-entry Catch.
                        If serialno Is Nothing Or serialno = "00000" Then
                            Throw New Exception("No")
                        End If
                        If CheckEdit4.Checked Then
                            Me.txtWeightDisplay.Text = serialno
                            quantity = CDbl(serialno)
                        Else
                            txtWeightDisplay.Text = (CDbl(serialno) / 1000)
                            quantity = CDbl(serialno) / 1000
                        End If
                    Else

                        ' The serialtohere() reading is scaled by CheckEdit4 in the same way: raw
                        ' value when checked, divided by 1000 otherwise.
                        quantity = CDbl(serialtohere())
                        If CheckEdit4.Checked Then
                            quantity = Convert.ToDouble(quantity)
                        Else
                            quantity /= 1000
                        End If
                    End If

                    ProcessDataAsync(GetRowValue(TileView1, colItemName))
                Catch exp As Exception
                    Try
                        ' If strarr holds two entries and the second is non-empty, no dialog
                        ' opens. quantity stays 0, but strarr(1) is used as the quantity further
                        ' down.
                        If strarr.Count = 2 Then
                            If strarr(1) = "" Then
                                If Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "GRAM" Then
                                    Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView1, colMeasure), GetRowValue(TileView1, colSellingPrice))
                                    Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                    flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                    flyoutDialog.ShowDialog()
                                    If frm.txtKg.Text.ToString() = "" Then
                                        Exit Sub
                                    End If
                                    quantity = Convert.ToDouble(frm.txtKg.Text)
                                Else
                                    Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                                    Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                    flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                    flyoutDialog.ShowDialog()
                                    Dim oGram As Integer
                                    If frm.ComboBoxEdit1.Text > 0 Then
                                        oGram = 1000 * frm.ComboBoxEdit1.Text
                                    Else
                                        oGram = 0
                                    End If
                                    oGram = oGram + frm.ComboBoxEdit2.Text

                                    If frm.TextEdit1.Text.ToString() = "" Then
                                        Exit Sub
                                    End If
                                    quantity = Convert.ToDouble(frm.TextEdit1.Text)
                                End If

                            End If
                        Else
                            ' Without two strarr entries, the weight is always asked for, using
                            ' the dialog chosen by unit.
                            If Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView1, colMeasure)).ToUpper() = "GRAM" Then
                                Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView1, colMeasure), GetRowValue(TileView1, colSellingPrice))
                                Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                flyoutDialog.ShowDialog()
                                If frm.txtKg.Text.ToString() = "" Then
                                    Exit Sub
                                End If
                                quantity = Convert.ToDouble(frm.txtKg.Text)
                            Else
                                Dim frm As New frmCustomWeightAsk(GetRowValue(TileView1, colMeasure))
                                Dim flyoutDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), frm)
                                flyoutDialog.Properties.Style = FlyoutStyle.Popup
                                flyoutDialog.ShowDialog()
                                Dim oGram As Integer
                                If frm.ComboBoxEdit1.Text > 0 Then
                                    oGram = 1000 * frm.ComboBoxEdit1.Text
                                Else
                                    oGram = 0
                                End If
                                oGram = oGram + frm.ComboBoxEdit2.Text

                                If frm.TextEdit1.Text.ToString() = "" Then
                                    Exit Sub
                                End If
                                quantity = Convert.ToDouble(frm.TextEdit1.Text)
                            End If

                        End If
                    Catch exp1 As Exception
                        ' Unlike the existing-row path, any error during manual entry abandons the
                        ' click before a row is added.
                        Exit Sub
                    End Try
                End Try



            End If
            ' AddNewRow focuses the new-item row. The SetFocusedRowCellValue and FocusedRowHandle
            ' writes below all go to that row until UpdateCurrentRow commits it.
            GridView5.AddNewRow()

            GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView1, colType1))
            GridView5.SetFocusedRowCellValue(ColSell_Include_Tax, GetRowValue(TileView1, colSellIncludeTax))
            GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView1, colid1))
            GridView5.SetFocusedRowCellValue(ColGujaratiName, GetRowValue(TileView1, GujaratiName))
            ' A measure of "0" is stored as an empty string.
            GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView1, colMeasure).ToString = "0", "", GetRowValue(TileView1, colMeasure)))
            Try

                ' An expired item only triggers a warning and is still added. A missing or
                ' unparseable date skips the warning without an error.
                Dim expireDate As Object = GetRowValue(TileView1, colExpireDate)
                If expireDate IsNot Nothing AndAlso Now >= Convert.ToDateTime(expireDate) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch exp As Exception

            End Try

            SetRowValue(GridView5, GridColumn1, GetRowValue(TileView1, GridColumn4))
            ' Quantity for the new row: a non-empty strarr(1) wins, then the weight in quantity for
            ' weighed items, otherwise 1. quantity is still 0 if the weight was neither read nor
            ' entered, for example after non-numeric dialog text, so the row gets quantity 0.
            If strarr.Count = 2 Then


                Select Case strarr(1)
                    Case ""
                        If GetRowValue(TileView1, colAskWeight) Then
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Convert.ToDouble(quantity))
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, Convert.ToDouble(quantity).ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
                        Else
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, ("1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), "")))
                        End If


                    Case Else
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, strarr(1))
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, ((CStr(strarr(1)).ToString() + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))))
                End Select
            Else

                If GetRowValue(TileView1, colAskWeight) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, Convert.ToDouble(quantity))
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, Convert.ToDouble(quantity).ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, ("1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), "")))

                End If

            End If
            ' The cashier may overwrite the rate. An entered number replaces sprice before both the
            ' without-GST rates and the tax split below.
            If GetRowValue(TileView1, colRateEditable) Then
                Dim priceForm As New ItemQuantity
                priceForm.TextEdit1.Text = sprice
                priceForm.LabelControl3.Text = "Price"
                Dim priceDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), priceForm)
                priceDialog.Properties.Style = FlyoutStyle.Popup
                priceDialog.ShowDialog()
                If IsNumeric(priceForm.TextEdit1.Text) Then sprice = priceForm.TextEdit1.Text
            End If


            ' Both without-GST columns receive sprice as it stands after any category lookup and
            ' cashier override. This happens before the tax-inclusive conversion.
            SetRowValue(GridView5, colWithoutGSTRate, sprice)
            SetRowValue(GridView5, colWithoutGSTRate_New, sprice)
            Try
                ' In every branch, GridColumn2 and stablerate get the same value: the pre-tax
                ' figure for tax-inclusive items, otherwise sprice unchanged.
                If GetRowValue(TileView1, colSellIncludeTax) = True Then
                    Dim newRate As Double = 0
                    Dim preTaxPrice As Double = 0
                    preTaxPrice = Convert.ToDouble(sprice - GetRowValue(TileView1, colDiscount)) / (1 + (Convert.ToDouble(GetRowValue(TileView1, colIGST1)) / 100))
                    ' The per-unit discount is added back once after tax is removed, whatever the
                    ' quantity. Example: price 118, discount 10, IGST 18 gives
                    ' 108 / 1.18 = 91.525 plus 10, rounded to 101.53.
                    newRate = Math.Round(Convert.ToDouble(GetRowValue(TileView1, colDiscount)) + preTaxPrice, 2)
                    SetRowValue(GridView5, GridColumn2, newRate.ToString())
                    SetRowValue(GridView5, stablerate, newRate.ToString())
                Else
                    SetRowValue(GridView5, GridColumn2, sprice)
                    SetRowValue(GridView5, stablerate, sprice)
                End If
            Catch ex As Exception
                ' A conversion failure, such as a non-numeric discount or IGST, falls back to the
                ' unconverted sprice.
                SetRowValue(GridView5, GridColumn2, sprice)
                SetRowValue(GridView5, stablerate, sprice)
            End Try
            ' GridColumn3 takes the tile's per-unit discount, the same value used in the
            ' tax-inclusive calculation.
            SetRowValue(GridView5, GridColumn3, GetRowValue(TileView1, colDiscount))
            SetRowValue(GridView5, colDescription, GetRowValue(TileView1, colDescription1))
            ' colIGST.Tag selects the tax scheme. Either IGST alone is copied, or CGST and SGST
            ' are copied, and the other scheme is set to 0, so a row never carries both.
            If colIGST.Tag = True Then
                SetRowValue(GridView5, colIGST, GetRowValue(TileView1, colIGST1))
                SetRowValue(GridView5, colCGST, 0)
                SetRowValue(GridView5, colSGST, 0)
            Else
                SetRowValue(GridView5, colIGST, 0)
                SetRowValue(GridView5, colCGST, GetRowValue(TileView1, colCGST1))
                SetRowValue(GridView5, colSGST, GetRowValue(TileView1, colSGST1))
            End If


            ' CESS is copied whichever scheme applies.
            SetRowValue(GridView5, colCESS, GetRowValue(TileView1, colCESS1))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            ' The same two-cell focus hop as in the existing-row path runs on the new row before
            ' it is committed.
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            Dim str As String = GridView5.GetFocusedRowCellDisplayText(colItem)
            ' UpdateCurrentRow commits the new row to the grid, and keyboard focus then returns to
            ' TextEdit2.
            GridView5.UpdateCurrentRow()
            TextEdit2.Focus()
        Catch ex As Exception
            ' The outer handler logs only the exception message, not the full exception text, with
            ' its own label, and the click ends without further changes.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS TILEVIEW1_ITEMCLICK" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
