' Handles a click on a product tile in TileView3 by adding that item to the sale grid GridView5,
' or by changing the quantity of the row already holding the same item. The quantity comes from
' one of several places: serialtohere for tiles flagged in TileViewColumn35, a weight flyout when
' that reading fails, the second entry of the shared strarr field, or a default of one (plus one
' for an existing row). For a new row, the price starts as the tile price. It is replaced by the
' newest Multi_PriceMasters entry when CheckEdit1 is checked, may then be changed in a price
' prompt, and is finally split into rate and tax columns before the row is committed. Failures are
' appended to log.txt in the Setting folder under the start-up path.
Imports System.Data.SqlClient
Imports Bunifu
Imports BunifuAnimatorNS
Imports WebSocket4Net
Imports System.IO
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Tile
Imports System.Data.OleDb
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Microsoft.SqlServer.Management.Smo
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Several branches leave early without adding a row: after an existing row is updated, when a
    ''' required category price is missing, or when a weight flyout is left blank.
    ''' </summary>
    Private Sub TileView3_ItemClick(sender As Object, e As TileViewItemClickEventArgs) Handles TileView3.ItemClick
        Try
            Dim price, userQuantity As Double
            ' Grid rows are scanned by index, and the first row whose colItem equals the tile's
            ' TileViewColumn1 is updated before the method exits. A second click on the same tile
            ' therefore changes that row instead of adding another.
            For i = 0 To GridView5.DataRowCount - 1
                If GetRowValue(TileView3, TileViewColumn1) = GridView5.GetRowCellValue(i, colItem) Then


                    ' For an existing row, the category lookup only checks that a price exists for
                    ' this item, the LookUpEdit2 category and _CompanyCode. If none exists the
                    ' click stops here, and the row's rate is not touched.
                    If CheckEdit1.Checked = True Then
                        Try
                            ' The match uses TileViewColumn1, and the entry with the highest ID
                            ' wins.
                            Dim categoryPrice As Multi_PriceMaster = (From j In New DataClasses1DataContext().Multi_PriceMasters
                                                            Where j.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn1)) And j.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And j.Company_Code = _CompanyCode
                                                            Order By j.ID Descending).FirstOrDefault()
                            If categoryPrice Is Nothing Then
                                MessageBox.Show("Please Frist Add To Price In This Item")
                                Exit Sub
                            End If

                        Catch ex As Exception
                            ' The log entry holds a heading, the exception text and the part of
                            ' the stack trace from its last "c" onward.
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiplePrice Tileview3" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try
                    End If

                    ' For tiles flagged in TileViewColumn35, serialtohere supplies the reading and
                    ' it is divided by 1000, so 1250 becomes 1.25. The row is also marked in
                    ' colweightfrommachine.
                    If GetRowValue(TileView3, TileViewColumn35) Then
                        Try
                            userQuantity = serialtohere()
                            userQuantity = userQuantity / 1000

                            GridView5.SetRowCellValue(i, colQuantity, userQuantity)
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            ' colposweight shows the quantity followed by the measure, for example
                            ' "1.25 KG".
                            GridView5.SetRowCellValue(i, colposweight, userQuantity.ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                        Catch ex As Exception
                            ' Any exception from the reading falls back to manual entry.
                            ' Exceptions inside this fallback are swallowed, so the row stays as
                            ' it was but is still refocused below.
                            Try
                                ' A dialog is shown when strarr has two entries and the second is
                                ' empty, or when strarr does not have exactly two entries. A
                                ' non-empty second entry becomes the quantity directly.
                                If strarr.Count = 2 Then
                                    Select Case strarr(1)
                                        Case ""
                                            ' Measures KG and GRAM, compared in upper case, open
                                            ' FrmPriceWiseWeight with the measure and the tile
                                            ' price from TileViewColumn14. Any other measure opens
                                            ' frmCustomWeightAsk.
                                            If Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "GRAM" Then

                                                Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView3, TileViewColumn16), GetRowValue(TileView3, TileViewColumn14))
                                                Dim dlg As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                                dlg.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                                dlg.ShowDialog()
                                                ' A blank weight box ends the click, and the row
                                                ' keeps its previous quantity.
                                                If frm.txtKg.Text.ToString = "" Then
                                                    Exit Sub
                                                End If
                                                userQuantity = Convert.ToDouble(frm.txtKg.Text)
                                            Else
                                                Dim frm1 As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                                                Dim dlg1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm1)
                                                dlg1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                                dlg1.ShowDialog()
                                                Dim addMinut As Integer
                                                ' The combo box texts are compared and multiplied
                                                ' through late-bound string conversion. For example,
                                                ' 2 and 500 give addMinut 2000 + 500 = 2500, but the
                                                ' quantity itself is read from TextEdit1.
                                                If frm1.ComboBoxEdit1.Text > 0 Then
                                                    addMinut = 1000 * frm1.ComboBoxEdit1.Text
                                                Else
                                                    addMinut = 0
                                                End If
                                                addMinut += frm1.ComboBoxEdit2.Text
                                                If frm1.TextEdit1.Text.ToString = "" Then


                                                    Exit Sub
                                                End If
                                                userQuantity = Convert.ToDouble(frm1.TextEdit1.Text)


                                            End If

                                            ' The typed weight is written the same way as a
                                            ' machine reading, including the colweightfrommachine
                                            ' flag.
                                            GridView5.SetRowCellValue(i, colQuantity, userQuantity)
                                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                            GridView5.SetRowCellValue(i, colposweight, userQuantity.ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                                        Case Else
                                            ' The second strarr entry is written as is, and the
                                            ' measure suffix is added unless the measure text is
                                            ' "0".
                                            GridView5.SetRowCellValue(i, colQuantity, strarr(1))
                                            GridView5.SetRowCellValue(i, colposweight, strarr(1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                                    End Select
                                Else
                                    If Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "GRAM" Then

                                        Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView3, TileViewColumn16), GetRowValue(TileView3, TileViewColumn14))

                                        Dim dlg As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                        dlg.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        dlg.ShowDialog()
                                        If frm.txtKg.Text.ToString = "" Then

                                            Exit Sub
                                        End If
                                        userQuantity = Convert.ToDouble(frm.txtKg.Text)
                                    Else

                                        Dim frm1 As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                                        Dim dlg1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm1)
                                        dlg1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        dlg1.ShowDialog()
                                        Dim addMinut As Integer
                                        If frm1.ComboBoxEdit1.Text > 0 Then
                                            addMinut = 1000 * frm1.ComboBoxEdit1.Text
                                        Else

                                            addMinut = 0
                                        End If
                                        addMinut += frm1.ComboBoxEdit2.Text
                                        If frm1.TextEdit1.Text.ToString = "" Then

                                            Exit Sub
                                        End If
                                        userQuantity = Convert.ToDouble(frm1.TextEdit1.Text)


                                    End If


                                    GridView5.SetRowCellValue(i, colQuantity, userQuantity)
                                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                    GridView5.SetRowCellValue(i, colposweight, userQuantity.ToString() + " " + GridView5.GetRowCellValue(i, colmesure))
                                End If
                            Catch fallbackEx As Exception

                            End Try

                        End Try
                    Else
                        ' Non-weighed tiles add one to the current quantity, so 3 becomes 4,
                        ' unless strarr supplies a quantity. A supplied quantity replaces the old
                        ' value instead of being added.
                        Dim currentQuantity = GridView5.GetRowCellValue(i, colQuantity)

                        If strarr.Count = 2 Then
                            Select Case strarr(1)
                                Case ""
                                    GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                                    GridView5.SetRowCellValue(i, colposweight, (currentQuantity + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                                Case Else
                                    GridView5.SetRowCellValue(i, colQuantity, strarr(1))
                                    GridView5.SetRowCellValue(i, colposweight, strarr(1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            End Select
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, currentQuantity + 1)
                            GridView5.SetRowCellValue(i, colposweight, (currentQuantity + 1).ToString() + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        End If
                    End If

                    ' The editor is opened on visible column 2 and then on column 0, which leaves
                    ' the cursor in the first visible column. VisibleColumns(2) needs at least
                    ' three visible columns.
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()

                    ' UpdateCurrentRow commits the edited cells of row i to the grid's data
                    ' source.
                    GridView5.UpdateCurrentRow()

                    ' Focus goes back to TextEdit2, and the text in GridLookUpEdit1 is selected
                    ' for the next entry.
                    TextEdit2.Focus()
                    GridLookUpEdit1.SelectAll()

                    Exit Sub

                End If
            Next
            ' No row matched, so the tile price in TileViewColumn14 becomes the default. It is
            ' kept if the category lookup below throws.
            price = GetRowValue(TileView3, TileViewColumn14)


            If CheckEdit1.Checked = True Then
                Try

                    ' New rows look the item up by TileViewColumn2. If the newest list entry has a
                    ' null Price, .Value throws. The catch then logs it, and price keeps the tile
                    ' price from above.
                    Dim categoryPrice As Multi_PriceMaster = (From i In New DataClasses1DataContext().Multi_PriceMasters
                                                    Where i.Item = Convert.ToInt32(GetRowValue(TileView3, TileViewColumn2)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode
                                                    Order By i.ID Descending).FirstOrDefault()
                    If categoryPrice IsNot Nothing Then
                        price = categoryPrice.Price.Value
                    Else
                        ' Without a category price no row is added.
                        MessageBox.Show("Please Frist Add To Price In This Item")
                        Exit Sub
                    End If

                Catch ex As Exception
                    ' The same logging format is used as for existing rows. Execution then
                    ' continues with the tile price.
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos MultiplePrice Tileview3" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            Else
                ' With CheckEdit1 off, the tile price is used unchanged.
                price = GetRowValue(TileView3, TileViewColumn14)
            End If
            ' This is the same weighing flow as for existing rows, but the value is only held in
            ' userQuantity until the row exists. Here, an exception inside the manual fallback
            ' ends the click without adding a row.
            If GetRowValue(TileView3, TileViewColumn35) Then
                Try
                    userQuantity = serialtohere()
                    userQuantity = userQuantity / 1000
                Catch ex As Exception
                    Try
                        If strarr.Count = 2 Then
                            Select Case strarr(1)
                                Case ""
                                    If Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "GRAM" Then

                                        Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView3, TileViewColumn16), GetRowValue(TileView3, TileViewColumn14))

                                        Dim dlg As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                        dlg.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        dlg.ShowDialog()
                                        If frm.txtKg.Text.ToString = "" Then

                                            Exit Sub
                                        End If
                                        userQuantity = Convert.ToDouble(frm.txtKg.Text)
                                    Else

                                        Dim frm1 As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                                        Dim dlg1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm1)
                                        dlg1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                        dlg1.ShowDialog()
                                        Dim addMinut As Integer
                                        If frm1.ComboBoxEdit1.Text > 0 Then
                                            addMinut = 1000 * frm1.ComboBoxEdit1.Text
                                        Else

                                            addMinut = 0
                                        End If
                                        addMinut += frm1.ComboBoxEdit2.Text
                                        If frm1.TextEdit1.Text.ToString = "" Then

                                            Exit Sub
                                        End If
                                        userQuantity = Convert.ToDouble(frm1.TextEdit1.Text)


                                    End If
                                ' A non-empty strarr quantity needs no dialog, because it is
                                ' applied after AddNewRow.
                                Case Else
                            End Select
                        Else
                            If Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "KG" Or Convert.ToString(GetRowValue(TileView3, TileViewColumn16)).ToUpper() = "GRAM" Then

                                Dim frm As New FrmPriceWiseWeight(GetRowValue(TileView3, TileViewColumn16), GetRowValue(TileView3, TileViewColumn14))

                                Dim dlg As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                                dlg.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                dlg.ShowDialog()
                                If frm.txtKg.Text.ToString = "" Then

                                    Exit Sub
                                End If
                                userQuantity = Convert.ToDouble(frm.txtKg.Text)
                            Else

                                Dim frm1 As New frmCustomWeightAsk(GetRowValue(TileView3, TileViewColumn16))
                                Dim dlg1 As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm1)
                                dlg1.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                                dlg1.ShowDialog()
                                Dim addMinut As Integer
                                If frm1.ComboBoxEdit1.Text > 0 Then
                                    addMinut = 1000 * frm1.ComboBoxEdit1.Text
                                Else

                                    addMinut = 0
                                End If
                                addMinut += frm1.ComboBoxEdit2.Text
                                If frm1.TextEdit1.Text.ToString = "" Then

                                    Exit Sub
                                End If
                                userQuantity = Convert.ToDouble(frm1.TextEdit1.Text)


                            End If

                        End If
                    Catch fallbackEx As Exception
                        Exit Sub
                    End Try

                End Try
            End If
            ' AddNewRow makes the new row the focused one, so the SetFocusedRowCellValue and
            ' FocusedRowHandle calls below all write to it.
            GridView5.AddNewRow()
            GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView3, TileViewColumn3))
            GridView5.SetFocusedRowCellValue(ColSell_Include_Tax, GetRowValue(TileView3, TileViewColumn23))
            GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView3, TileViewColumn1))
            GridView5.SetFocusedRowCellValue(ColGujaratiName, GetRowValue(TileView3, GujaratiName3))

            ' A measure of "0" is stored as an empty string.
            GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView3, TileViewColumn16).ToString() = "0", "", GetRowValue(TileView3, TileViewColumn16)))
            Try
                ' An expiry date in TileViewColumn20 at or before now only shows a warning. A date
                ' that cannot be converted is ignored, and the item is still added.
                If Now >= Convert.ToDateTime(GetRowValue(TileView3, TileViewColumn20)) Then Msg("W:Keep in mind that item date has been expired!")
            Catch ex As Exception
            End Try


            ' GridColumn1 receives the tile's TileViewColumn4 value.
            SetRowValue(GridView5, GridColumn1, GetRowValue(TileView3, TileViewColumn4))

            ' The quantity for the new row is chosen here. An empty second strarr entry, or no two
            ' entries, gives the weighed value for TileViewColumn35 tiles and 1 for the others. A
            ' non-empty second entry is used directly. With measure KG, the default gives
            ' colposweight "1 KG".
            If strarr.Count = 2 Then
                Select Case strarr(1)
                    Case ""
                        If GetRowValue(TileView3, TileViewColumn35) Then
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, userQuantity)
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, userQuantity.ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
                        Else


                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                        End If

                    Case Else
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, strarr(1))
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, strarr(1).ToString() + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End Select
            Else
                If GetRowValue(TileView3, TileViewColumn35) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, userQuantity)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, userQuantity.ToString() + " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If
            End If


            ' Tiles flagged in TileViewColumn34 ask for the price at sale, with price prefilled.
            ' A number entered replaces price.
            If GetRowValue(TileView3, TileViewColumn34) Then
                Dim frm As New ItemQuantity()
                frm.TextEdit1.Text = price
                frm.LabelControl3.Text = "Price"
                Dim dlg As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, frm)
                dlg.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
                dlg.ShowDialog()
                If IsNumeric(frm.TextEdit1.Text) Then price = frm.TextEdit1.Text
            End If
            ' Both plain-rate columns get the price as it stands after the prompt, before any tax
            ' is taken out.
            SetRowValue(GridView5, colWithoutGSTRate, price)
            SetRowValue(GridView5, colWithoutGSTRate_New, price)
            ' If a conversion in the tax split throws, GridColumn2 and stablerate fall back to the
            ' unsplit price.
            Try
                If GetRowValue(TileView3, TileViewColumn23) = True Then
                    Dim newRate, preTaxPrice As Double
                    ' For tax-inclusive tiles, the amount in TileViewColumn17 is taken off the
                    ' price before the GST rate in TileViewColumn6 is divided out. That amount is
                    ' then added back once, whatever the quantity. Example: price 118,
                    ' TileViewColumn17 10, rate 18 gives (118 - 10) / 1.18 = 91.525,
                    ' plus 10, which rounds to 101.53.
                    preTaxPrice = Convert.ToDouble(price - GetRowValue(TileView3, TileViewColumn17)) / (1 + (Convert.ToDouble(GetRowValue(TileView3, TileViewColumn6)) / 100))
                    newRate = Math.Round(Convert.ToDouble(GetRowValue(TileView3, TileViewColumn17)) + preTaxPrice, 2)
                    ' GridColumn2 and stablerate both receive the rounded rate as text.
                    SetRowValue(GridView5, GridColumn2, newRate.ToString())
                    SetRowValue(GridView5, stablerate, newRate.ToString())
                Else
                    ' Prices for tiles that do not include tax are stored unchanged.
                    SetRowValue(GridView5, GridColumn2, price)
                    SetRowValue(GridView5, stablerate, price)
                End If
            Catch ex As Exception
                SetRowValue(GridView5, GridColumn2, price)
                SetRowValue(GridView5, stablerate, price)
            End Try


            ' The TileViewColumn17 amount used in the split is also stored on the row, as is the
            ' description from TileViewColumn18.
            SetRowValue(GridView5, GridColumn3, GetRowValue(TileView3, TileViewColumn17))
            SetRowValue(GridView5, colDescription, GetRowValue(TileView3, TileViewColumn18))


            ' colIGST.Tag chooses between a single tax and a split. When it is True, IGST takes
            ' the full rate from TileViewColumn6 and CGST and SGST are set to 0. Otherwise IGST is
            ' 0, CGST takes TileViewColumn8 and SGST takes TileViewColumn7.
            If colIGST.Tag = True Then
                SetRowValue(GridView5, colIGST, GetRowValue(TileView3, TileViewColumn6))
                SetRowValue(GridView5, colCGST, 0)
                SetRowValue(GridView5, colSGST, 0)
            Else
                SetRowValue(GridView5, colIGST, 0)
                SetRowValue(GridView5, colCGST, GetRowValue(TileView3, TileViewColumn8))
                SetRowValue(GridView5, colSGST, GetRowValue(TileView3, TileViewColumn7))
            End If
            ' CESS from TileViewColumn9 is set in both cases.
            SetRowValue(GridView5, colCESS, GetRowValue(TileView3, TileViewColumn9))


            ' The new row is refocused the same way as an updated row, ending in the first visible
            ' column.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            Dim names111 As String = GridView5.GetFocusedRowCellDisplayText(colItem)
            ' UpdateCurrentRow commits the new row with all the values set above.
            GridView5.UpdateCurrentRow()
            TextEdit2.Focus()
            ' Unlike the existing-row path, which selects the text in GridLookUpEdit1, a new row
            ' clears it.
            GridLookUpEdit1.Text = ""

        Catch ex As Exception
            ' Anything not caught earlier is logged under its own heading, with only the exception
            ' message and the tail of the stack trace. The click then ends quietly.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS TILEVIEW3_ITEMCLICK" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
