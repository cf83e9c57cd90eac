' Adds the item behind a tapped TileView5 tile to the GridView5 sale lines. It either changes the
' quantity of a line that already carries the same item or appends a new line. The quantity comes
' from a scale reading through serialtohere, from a manual weight dialog when that read throws,
' from a typed value in the class-level strarr, or from a default of 1 or an increment. For new
' lines the handler then settles the price (tile rate, newest category price when CheckEdit1 is
' ticked, or a cashier edit) and backs out tax for tax-inclusive items. It also splits the tax
' columns by colIGST.Tag and hands focus back to TextEdit2, logging failures to Setting\log.txt
' under the startup path.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Timers
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.Utils
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Data.Filtering
Imports System.Web
Imports System.Web.UI
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Each tap runs in two phases. First a scan of existing lines returns after the first match;
    ''' only if nothing matched is a new line created. Both phases read strarr and treat it as
    ''' holding a typed quantity only when it has exactly two elements, the second being that
    ''' quantity; an empty second element means nothing was typed.
    ''' </summary>
    Private Sub TileView5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView5.ItemClick
        Try
            ' Stays 0 unless a scale read or a dialog sets it, which is what the new-line path
            ' keeps when a weighed item's scale read fails and strarr already carries a typed
            ' quantity.
            Dim quantity As Double = 0
            For i = 0 To GridView5.DataRowCount - 1
                ' Matches on the item key alone and returns on the first hit, so a later line with
                ' the same item is never reached.
                If GetRowValue(TileView5, TileViewColumn73) = GridView5.GetRowCellValue(i, colItem) Then
                    ' With CheckEdit1 ticked, a tap on an item that has no category price for the
                    ' LookUpEdit2 category and _CompanyCode is refused before its quantity
                    ' changes. A database error here is only logged, and the quantity update goes
                    ' ahead.
                    If CheckEdit1.Checked = True Then
                        Try
                            Dim j = (From ii In New DataClasses1DataContext().Multi_PriceMasters Where ii.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And ii.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And ii.Company_Code = _CompanyCode Order By ii.ID Descending).FirstOrDefault
                            If (j Is Nothing = True) Then
                                MessageBox.Show("Please Frist Add To Price In This Item")
                                Exit Sub
                            End If
                        Catch ex As Exception
                            ' Same log file as the outer handler, but writes ex.ToString rather
                            ' than just the message, under a multiple-price heading.
                            File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine & "Pos MultiplePrice Tileview5" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        End Try
                    End If
                    ' TileViewColumn107 marks items sold by weight; for them an existing line's
                    ' quantity is replaced by the new weight, not added to.
                    If GetRowValue(TileView5, TileViewColumn107) Then
                        Try
                            Dim t As Double = serialtohere()
                            ' The scale value is divided by 1000, so a reading of 1250 becomes
                            ' 1.25, and colposweight then shows "1.25 KG" when colmesure holds KG.
                            quantity = t / 1000.0
                            GridView5.SetRowCellValue(i, colQuantity, (quantity))
                            ' colweightfrommachine is set to True on every path that fills in a
                            ' weight, including the manual dialogs below, not only after a real
                            ' scale read.
                            GridView5.SetRowCellValue(i, colweightfrommachine, True)
                            GridView5.SetRowCellValue(i, colposweight, quantity.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                        Catch ex As Exception
                            ' Any exception from the scale read leads here, not only a missing
                            ' device. Errors inside this fallback are swallowed, so the line keeps
                            ' its old quantity but still gets the focus and commit steps further
                            ' down.
                            Try

                                ' A typed quantity in strarr wins over asking; a dialog collects
                                ' the weight only when the second element is empty or strarr does
                                ' not have two elements.
                                If strarr.Count = 2 Then
                                    Dim typedQuantity As String = strarr(1)
                                    If typedQuantity = "" Then
                                        ' Measures KG and GRAM, in any letter case, use
                                        ' FrmPriceWiseWeight, which is given the measure and the
                                        ' tile rate. Any other measure uses frmCustomWeightAsk.
                                        If Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "KG" Or Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "GRAM" Then
                                            Dim k As New FrmPriceWiseWeight(GetRowValue(TileView5, TileViewColumn88), GetRowValue(TileView5, TileViewColumn86))
                                            Dim f As New FlyoutDialog(Me.FindForm(), k)
                                            f.Properties.Style = FlyoutStyle.MessageBox
                                            f.ShowDialog()
                                            ' Leaving the weight box empty ends the tap and leaves
                                            ' the existing line untouched, without the focus or
                                            ' commit steps.
                                            If k.txtKg.Text.ToString = "" Then
                                                Exit Sub
                                            End If
                                            quantity = Convert.ToDouble(k.txtKg.Text)
                                        Else
                                            Dim k As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                                            Dim f As New FlyoutDialog(Me.FindForm(), k)
                                            f.Properties.Style = FlyoutStyle.MessageBox
                                            f.ShowDialog()
                                            Dim grams As Integer
                                            ' ComboBoxEdit1 and ComboBoxEdit2 are compared and
                                            ' added through implicit string-to-number conversion,
                                            ' so non-numeric text throws here and the enclosing
                                            ' catch takes over.
                                            If k.ComboBoxEdit1.Text > 0 Then
                                                grams = 1000 * k.ComboBoxEdit1.Text
                                            Else
                                                grams = 0
                                            End If
                                            grams = grams + k.ComboBoxEdit2.Text
                                            If k.TextEdit1.Text.ToString = "" Then
                                                Exit Sub
                                            End If
                                            quantity = Convert.ToDouble(k.TextEdit1.Text)
                                        End If
                                        GridView5.SetRowCellValue(i, colQuantity, quantity)
                                        GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                        GridView5.SetRowCellValue(i, colposweight, quantity.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                                    Else
                                        ' A typed quantity is written as the string from strarr,
                                        ' and colweightfrommachine is left as it was. The measure
                                        ' is appended only when colmesure is not "0".
                                        GridView5.SetRowCellValue(i, colQuantity, typedQuantity)
                                        GridView5.SetRowCellValue(i, colposweight, typedQuantity.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                                    End If
                                Else
                                    ' Same dialog choice as above, used when strarr does not have
                                    ' exactly two elements.
                                    If Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "KG" Or Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "GRAM" Then
                                        Dim k As New FrmPriceWiseWeight(GetRowValue(TileView5, TileViewColumn88), GetRowValue(TileView5, TileViewColumn86))
                                        Dim f As New FlyoutDialog(Me.FindForm(), k)
                                        f.Properties.Style = FlyoutStyle.MessageBox
                                        f.ShowDialog()
                                        If k.txtKg.Text.ToString = "" Then
                                            Exit Sub
                                        End If
                                        quantity = Convert.ToDouble(k.txtKg.Text)
                                    Else
                                        Dim k As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                                        Dim f As New FlyoutDialog(Me.FindForm(), k)
                                        f.Properties.Style = FlyoutStyle.MessageBox
                                        f.ShowDialog()
                                        Dim grams As Integer
                                        If k.ComboBoxEdit1.Text > 0 Then
                                            grams = 1000 * k.ComboBoxEdit1.Text
                                        Else
                                            grams = 0
                                        End If
                                        grams = grams + k.ComboBoxEdit2.Text
                                        If k.TextEdit1.Text.ToString = "" Then
                                            Exit Sub
                                        End If
                                        quantity = Convert.ToDouble(k.TextEdit1.Text)
                                    End If
                                    GridView5.SetRowCellValue(i, colQuantity, (quantity))
                                    GridView5.SetRowCellValue(i, colweightfrommachine, True)
                                    GridView5.SetRowCellValue(i, colposweight, quantity.ToString + " " + GridView5.GetRowCellValue(i, colmesure))
                                End If
                            Catch ex1 As Exception

                            End Try

                        End Try
                    Else
                        ' The old quantity is held as Object and incremented by late binding. A
                        ' line at 2 becomes 3, and colposweight reads "3" followed by the measure
                        ' unless colmesure is "0".
                        Dim a As Object = GridView5.GetRowCellValue(i, colQuantity)
                        ' A typed quantity replaces the line's quantity rather than adding to it.
                        If strarr.Count = 2 Then
                            Dim typedQuantity As String = strarr(1)
                            If typedQuantity = "" Then
                                GridView5.SetRowCellValue(i, colQuantity, a + 1)
                                GridView5.SetRowCellValue(i, colposweight, (a + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            Else
                                GridView5.SetRowCellValue(i, colQuantity, typedQuantity)
                                GridView5.SetRowCellValue(i, colposweight, typedQuantity.ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                            End If
                        Else
                            GridView5.SetRowCellValue(i, colQuantity, a + 1)
                            GridView5.SetRowCellValue(i, colposweight, (a + 1).ToString + IIf(GridView5.GetRowCellValue(i, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(i, colmesure), ""))
                        End If
                    End If
                    ' Focuses the matched line and opens the editor on the third and then the
                    ' first visible column before UpdateCurrentRow posts the line. This needs at
                    ' least three visible columns.
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(2)
                    GridView5.ShowEditor()
                    GridView5.FocusedRowHandle = i
                    GridView5.FocusedColumn = GridView5.VisibleColumns(0)
                    GridView5.ShowEditor()
                    GridView5.UpdateCurrentRow()

                    ' Focus returns to TextEdit2 with the lookup text selected, ready for the next
                    ' entry. Return ends the handler so no second line is created.
                    TextEdit2.Focus()
                    GridLookUpEdit1.SelectAll()
                    Return
                End If
            Next
            ' Default price is the tile rate from TileViewColumn86; the category price or the
            ' cashier's edit may replace it below.
            Dim rate As Double = GetRowValue(TileView5, TileViewColumn86)
            If CheckEdit1.Checked = True Then
                Try

                    ' Takes the newest Multi_PriceMasters row by ID for the item, the LookUpEdit2
                    ' category and _CompanyCode, and with no row the tap is refused. A query error
                    ' is logged and the tile rate stays in force.
                    Dim categoryPrice = (From i In New DataClasses1DataContext().Multi_PriceMasters Where i.Item = Convert.ToInt32(GetRowValue(TileView5, TileViewColumn73)) And i.Category_ID = Convert.ToInt32(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.ID Descending).FirstOrDefault
                    If categoryPrice Is Nothing = False Then
                        rate = categoryPrice.Price
                    Else
                        MessageBox.Show("Please Frist Add To Price In This Item")
                        Exit Sub
                    End If
                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine & "Pos MultiplePrice Tileview5" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            Else
                rate = GetRowValue(TileView5, TileViewColumn86)
            End If
            ' For a new weighed item, a failed manual entry ends the tap without a new line. When
            ' strarr already carries a typed quantity, the weighed quantity is not used.
            If GetRowValue(TileView5, TileViewColumn107) Then
                Try
                    ' Same 1000 divisor as for existing lines; the result is held in quantity and
                    ' written only once the new line exists.
                    Dim t As Double = serialtohere()
                    quantity = t / 1000.0
                Catch ex As Exception
                    Try
                        ' Unlike the existing-line path, an exception inside these dialogs ends
                        ' the tap through the catch below, so no line is added.
                        If strarr.Count = 2 Then
                            If strarr(1) = "" Then
                                If Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "KG" Or Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "GRAM" Then
                                    Dim k As New FrmPriceWiseWeight(GetRowValue(TileView5, TileViewColumn88), GetRowValue(TileView5, TileViewColumn86))
                                    Dim f As New FlyoutDialog(Me.FindForm(), k)
                                    f.Properties.Style = FlyoutStyle.MessageBox
                                    f.ShowDialog()
                                    If k.txtKg.Text.ToString = "" Then
                                        Exit Sub
                                    End If
                                    quantity = Convert.ToDouble(k.txtKg.Text)
                                Else
                                    Dim k As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                                    Dim f As New FlyoutDialog(Me.FindForm(), k)
                                    f.Properties.Style = FlyoutStyle.MessageBox
                                    f.ShowDialog()
                                    Dim grams As Integer
                                    If k.ComboBoxEdit1.Text > 0 Then
                                        grams = 1000 * k.ComboBoxEdit1.Text
                                    Else
                                        grams = 0
                                    End If
                                    grams = grams + k.ComboBoxEdit2.Text
                                    If k.TextEdit1.Text.ToString = "" Then
                                        Exit Sub
                                    End If
                                    quantity = Convert.ToDouble(k.TextEdit1.Text)
                                End If
                            End If
                        Else
                            If Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "KG" Or Convert.ToString(GetRowValue(TileView5, TileViewColumn88)).ToUpper = "GRAM" Then
                                Dim k As New FrmPriceWiseWeight(GetRowValue(TileView5, TileViewColumn88), GetRowValue(TileView5, TileViewColumn86))
                                Dim f As New FlyoutDialog(Me.FindForm(), k)
                                f.Properties.Style = FlyoutStyle.MessageBox
                                f.ShowDialog()
                                If k.txtKg.Text.ToString = "" Then
                                    Exit Sub
                                End If
                                quantity = Convert.ToDouble(k.txtKg.Text)
                            Else
                                Dim k As New frmCustomWeightAsk(GetRowValue(TileView5, TileViewColumn88))
                                Dim f As New FlyoutDialog(Me.FindForm(), k)
                                f.Properties.Style = FlyoutStyle.MessageBox
                                f.ShowDialog()
                                Dim grams As Integer
                                If k.ComboBoxEdit1.Text > 0 Then
                                    grams = 1000 * k.ComboBoxEdit1.Text
                                Else
                                    grams = 0
                                End If
                                grams = grams + k.ComboBoxEdit2.Text
                                If k.TextEdit1.Text.ToString = "" Then
                                    Exit Sub
                                End If
                                quantity = Convert.ToDouble(k.TextEdit1.Text)
                            End If
                        End If
                    Catch ex1 As Exception
                        Exit Sub
                    End Try
                End Try
            End If
            ' AddNewRow focuses the new line, so the SetFocusedRowCellValue and FocusedRowHandle
            ' calls that follow fill that line.
            GridView5.AddNewRow()
            GridView5.SetFocusedRowCellValue(colType, GetRowValue(TileView5, TileViewColumn75))
            GridView5.SetFocusedRowCellValue(ColSell_Include_Tax, GetRowValue(TileView5, TileViewColumn95))
            GridView5.SetFocusedRowCellValue(colItem, GetRowValue(TileView5, TileViewColumn73))
            GridView5.SetFocusedRowCellValue(ColGujaratiName, GetRowValue(TileView5, GujaratiName5))
            ' A tile measure of "0" is stored as an empty colmesure.
            GridView5.SetFocusedRowCellValue(colmesure, IIf(GetRowValue(TileView5, TileViewColumn88).ToString = "0", "", GetRowValue(TileView5, TileViewColumn88)))

            Try
                ' Expiry is compared against the current date and time. Reaching or passing the
                ' TileViewColumn92 date only shows a warning, and a value that cannot be read as a
                ' date is ignored, so the item is still added.
                If Now >= Convert.ToDateTime(GetRowValue(TileView5, TileViewColumn92)) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try
            SetRowValue(GridView5, GridColumn1, GetRowValue(TileView5, TileViewColumn76))
            ' Quantity for the new line: a typed value from strarr wins. Otherwise a weighed item
            ' takes the quantity worked out above, and any other item starts at 1.
            If strarr.Count = 2 Then
                Dim typedQuantity As String = strarr(1)
                If typedQuantity = "" Then
                    If GetRowValue(TileView5, TileViewColumn107) Then
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, (quantity))
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, quantity.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
                    Else
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                        GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                    End If
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, (typedQuantity))
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, typedQuantity.ToString + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If
            Else
                If GetRowValue(TileView5, TileViewColumn107) Then
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, (quantity))
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colweightfrommachine, True)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, quantity.ToString + " " + GridView5.GetFocusedRowCellValue(colmesure))
                Else
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, 1)
                    GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, "1" + IIf(GridView5.GetFocusedRowCellValue(colmesure).ToString <> "0", " " + GridView5.GetFocusedRowCellValue(colmesure), ""))
                End If
            End If
            ' When TileViewColumn106 is set, the cashier can edit the price, starting from the
            ' list or tile rate. An entered number replaces rate for both the pre-tax columns and
            ' the tax calculation.
            If GetRowValue(TileView5, TileViewColumn106) Then
                ' Reuses the ItemQuantity dialog as a price box by relabelling it, prefilled with
                ' the current rate.
                Dim i As New ItemQuantity
                i.TextEdit1.Text = rate
                i.LabelControl3.Text = "Price"
                Dim f As New FlyoutDialog(Me.FindForm(), i)
                f.Properties.Style = FlyoutStyle.MessageBox

                f.ShowDialog()
                ' Non-numeric or empty text keeps the previous rate, so leaving the dialog without
                ' a number leaves the price unchanged.
                If IsNumeric(i.TextEdit1.Text) Then rate = i.TextEdit1.Text
            End If
            ' Both pre-tax rate columns get the rate as entered, before any tax is backed out.
            SetRowValue(GridView5, colWithoutGSTRate, rate)
            SetRowValue(GridView5, colWithoutGSTRate_New, rate)
            Try
                ' TileViewColumn95 flags a tax-inclusive price, the same value copied into
                ' ColSell_Include_Tax on the line.
                If GetRowValue(TileView5, TileViewColumn95) = True Then

                    Dim newRate As Double = 0
                    Dim preTaxPrice As Double = 0
                    ' Backs tax out of a tax-inclusive rate. TileViewColumn89 is taken off before
                    ' dividing by 1 plus the TileViewColumn78 percentage, then added back once,
                    ' whatever the quantity. For example, rate 118, column89 0, column78 18 gives
                    ' 100. Rate 118, column89 10, column78 18 gives 108 / 1.18 = 91.525…, plus 10,
                    ' rounded to 101.53.
                    preTaxPrice = Convert.ToDouble(rate - GetRowValue(TileView5, TileViewColumn89)) / (1 + (Convert.ToDouble(GetRowValue(TileView5, TileViewColumn78)) / 100))
                    newRate = Math.Round(Convert.ToDouble(GetRowValue(TileView5, TileViewColumn89)) + preTaxPrice, 2)
                    ' GridColumn2 and stablerate receive the same back-calculated rate, written as
                    ' text rounded to two places.
                    SetRowValue(GridView5, GridColumn2, newRate.ToString)
                    SetRowValue(GridView5, stablerate, newRate.ToString)
                Else
                    ' Tax-exclusive prices go into both columns unchanged.
                    SetRowValue(GridView5, GridColumn2, rate)
                    SetRowValue(GridView5, stablerate, rate)
                End If


            Catch ex As Exception
                ' If any tile value in the calculation cannot be converted, the line falls back to
                ' the unadjusted rate instead of ending the tap.
                SetRowValue(GridView5, GridColumn2, rate)
                SetRowValue(GridView5, stablerate, rate)
            End Try


            ' GridColumn3 takes the same TileViewColumn89 amount that was subtracted before the
            ' tax back-out.
            SetRowValue(GridView5, GridColumn3, GetRowValue(TileView5, TileViewColumn89))
            SetRowValue(GridView5, colDescription, GetRowValue(TileView5, TileViewColumn90))
            ' colIGST.Tag chooses the tax split. When True, the whole TileViewColumn78 rate goes
            ' to IGST with CGST and SGST zeroed; otherwise IGST is zeroed and CGST and SGST take
            ' their own tile values. Cess is copied in both cases.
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
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()

            GridView5.GetFocusedRowCellDisplayText(colItem)

            ' Posts the new line after the same editor toggling used for matched lines.
            GridView5.UpdateCurrentRow()
            TextEdit2.Focus()
            ' A new line clears the lookup text, where the matched-line path only selects it.
            GridLookUpEdit1.Text = ""
        Catch ex As Exception
            ' Any other failure is only logged, with the message and part of the stack trace;
            ' values already set on a new line stay in the grid.
            File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine & "POS TILEVIEW5_ITEMCLICK" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
