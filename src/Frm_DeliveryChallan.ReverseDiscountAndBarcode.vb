' The code rewrites the discount, rate, tax amounts and total of a grid row from a value typed
' into one of two text boxes, opens a flyout panel on a double-click, and adds an item row to the
' grid when a barcode is entered. Both discount handlers first branch on which column is focused,
' "1/Discount" or "Total Discount". They then recompute the IGST, CGST, SGST and CESS amounts from
' the taxable value and sum them into the total. Every cell is read and written through the
' GetRowValue and SetRowValue helpers on GridView1. The barcode handler fills the new row field by
' field, then moves the focus back to the barcode box for the next scan.
Imports DevExpress.XtraEditors
Imports Bunifu
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Drawing.Printing
Imports System.Timers
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraPrinting.Drawing
Imports System.Threading.Thread
Imports DevExpress.XtraBars.Ribbon
Imports System.ServiceModel
Imports Newtonsoft
Imports System.Configuration
Imports Newtonsoft.Json
Imports System.Text
Imports System.Web
Imports System.Net.WebClient
Imports DevExpress.XtraGrid.Views.Tile
Imports WebSocket4Net
Imports Workstation

Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm



    ''' <summary>
    ''' Treats the TextEdit14 entry as a percentage already contained in the taxable value and moves
    ''' that part into the discount columns. Tax amounts and the total are recomputed even when
    ''' neither discount column is focused.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click
        If Not TextEdit14.Text.ToString.Trim = "" Then
            Dim baseValue As Double = 0
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips this branch.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' Back-calculates a base from the taxable value, treating the entry as a
                    ' percentage. For example, taxable 118 with an entry of 18 gives baseValue = 100.00.
                    baseValue = System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (System.Convert.ToDouble(TextEdit14.Text.ToString()) / 100))
                    ' Rounding the base to cents here makes every discount figure derived from it
                    ' a cents value too.
                    baseValue = Math.Round(baseValue, 2)
                    ' The per-unit discount is the gap between the taxable value and baseValue, spread
                    ' over the quantity. For example, (118 - 100) / 2 = 9 per unit.
                    SetRowValue(GridView1, col1discount, (System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)))
                    ' The total discount is quantity times the stored per-unit discount, rounded.
                    ' For example, 2 × 9 = 18.00, which matches taxable minus base (118 - 100).
                    Dim totdiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totdiscount)
                    ' The rate adds the discount back onto the taxable value and divides by
                    ' quantity. For example, (118 - 100 + 118) / 2 = 68.00.
                    Dim _rate As Double = Math.Round((System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue + System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, _rate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                ' This branch uses the same base as the per-unit branch but writes the total
                ' first. For example, taxable 118 with an entry of 18 gives a total of 18, a
                ' per-unit discount of 9 and a rate of (118 + 18) / 2 = 68.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    baseValue = System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (System.Convert.ToDouble(Me.TextEdit14.Text.ToString()) / 100))
                    baseValue = Math.Round(baseValue, 2)
                    ' The total discount is stored as a string; the lines below convert it back to
                    ' Double.
                    SetRowValue(GridView1, colTotalDiscount, (System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) - baseValue).ToString())
                    ' The per-unit discount is read back from the stored total, so it follows that
                    ' value rather than baseValue.
                    Dim _1discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, _1discount)
                    ' The rate is the taxable value plus the total discount, per unit. With the
                    ' figures above this gives 68.00.
                    Dim _rate As Double = Math.Round((System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + System.Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / System.Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, _rate)
                End If
            End If
            ' Each tax amount is the taxable value times its rate / 100, rounded. For example,
            ' taxable 100 at IGST 18 gives 18.00. A rate that rounds to zero leaves the existing
            ' amount untouched. Each tax sits in its own Try, so one failure does not stop the
            ' others; a failure clears the input box.
            Try
                If Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> 0.0# Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                If Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2) <> 0.0# Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * System.Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' SGST is read by the field name "SGST" at the focused row handle, not through the
                ' helper.
                If Not CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)) = 0.0# Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                If Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2) <> 0.0# Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            Try
                ' The total is the taxable value plus all four tax amounts. For example, 100 + 9 +
                ' 9 + 0 + 0 = 118.00. An amount that was skipped above keeps its earlier value in
                ' this sum.
                Dim _total As Double = Math.Round(System.Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) +
                                System.Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) +
                                System.Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) +
                                System.Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) +
                                System.Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)

                SetRowValue(GridView1, colTotalAmt_, _total)
            Catch ex As Exception
                TextEdit14.Text = ""
            End Try
            ' The input box is cleared after every run, so each button press needs a fresh entry.
            TextEdit14.Text = ""
        Else
            ' Blank or whitespace-only input changes no row.
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Treats the TextEdit15 entry as a fixed discount amount, per unit or in total depending on
    ''' the focused column. The taxes and total are then recomputed as in the percentage handler.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        If Not TextEdit15.Text.ToString.Trim = "" Then
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' The zero check on the quantity guards the divisions below.
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The per-unit discount is taken as entered, passed through Double and back to
                    ' a string.
                    SetRowValue(GridView1, col1discount, Convert.ToDouble(Me.TextEdit15.Text.ToString()).ToString())
                    ' The rate is the taxable value per unit plus the per-unit discount, without
                    ' rounding. For example, taxable 100, quantity 2 and discount 5 give 55.
                    Dim _rate As Double = (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + Convert.ToDouble(TextEdit15.Text.ToString())).ToString()
                    SetRowValue(GridView1, col1rate, _rate)
                    ' The total discount is quantity times the per-unit discount, 2 × 5 = 10 here,
                    ' and is not rounded.
                    Dim totalDiscount As Double = Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount))
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' A typed total discount is rounded to cents before it is stored.
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Convert.ToDouble(Me.TextEdit15.Text.ToString()), 2).ToString())
                    ' The rate is (taxable + total discount) / quantity. For example, (100 + 10) /
                    ' 2 = 55.00.
                    Dim _rate As Double = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, _rate)
                    ' The per-unit discount is derived from the stored total. For example, 10 / 2
                    ' = 5.00.
                    Dim _1discount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1discount, _1discount)
                End If
            End If
            Try
                ' The string "0" is compared numerically against the Double. Here only IGST is
                ' rounded before the zero test; CGST and CESS below are compared unrounded.
                If Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2) <> "0" Then
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) <> "0" Then
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                If Not CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) = "0" Then
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) <> "0" Then
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            Try
                ' The total follows the same sum as in the percentage handler.
                Dim _total As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) +
                                             System.Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) +
                                             System.Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) +
                                             System.Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) +
                                             System.Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_)), 2)
                SetRowValue(GridView1, colTotalAmt_, _total)
            Catch ex As Exception
                TextEdit15.Text = ""
            End Try
            TextEdit15.Text = ""
        Else
            MessageBox.Show("Please Enter some value.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the discount button shows FlyoutPanel3 as a beak form at the current mouse
    ''' position.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        Me.FlyoutPanel3.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
    End Sub

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Every key other than Enter leaves at once, so a lookup runs only on Enter.
            If e.KeyCode <> Keys.Enter Then Exit Sub
            ' The form's validation rules must pass before any lookup is made.
            If DxValidationProvider1.Validate Then

                If e.KeyCode = Keys.Enter Then
                    Dim db = New NewsDBMLDataContext
                    ' The lookup matches the exact barcode text within the current company and
                    ' takes the first match if there are several.
                    Dim ItemRow = (From i As Itemslinqtable In db.Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode).FirstOrDefault

                    If Not ItemRow Is Nothing Then

                        ' AddNewRow adds the grid's new row and focuses it, so the values set
                        ' below land on that new row.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, ItemRow.id)
                        SetRowValue(GridView1, colType, ItemRow.Type)
                        Try
                            ' Expiry only raises a warning, and is skipped when ExpireDate equals
                            ' Date.MinValue. Any error here is swallowed and the item is still
                            ' added.
                            If Not ItemRow.ExpireDate = Date.MinValue Then

                                If Now >= Convert.ToDateTime(ItemRow.ExpireDate) Then

                                    Msg("W:Keep in mind that item date has been expired!")

                                End If

                            End If
                        Catch ex As Exception

                        End Try


                        SetRowValue(GridView1, colhsn_sac, ItemRow.HSN_SAC)

                        ' Each scan starts at quantity 1, so scanning the same barcode twice adds
                        ' two separate rows.
                        SetRowValue(GridView1, colQuantity, 1)
                        ' An empty item discount is stored as 0.
                        If Convert.ToString(ItemRow.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0#)
                        Else
                            SetRowValue(GridView1, col1discount, ItemRow.Discount)
                        End If
                        Try
                            ' For tax-inclusive prices, the discount is taken off the selling
                            ' price and the IGST share is removed. For example, price 118,
                            ' discount 10 and IGST 18 give a base of 108 / 1.18 ≈ 91.525 and a
                            ' rate of 10 × 1 + 91.525 = 101.53. IGST is used here even when the
                            ' row later takes CGST and SGST.
                            If CBool(ItemRow.Sell_Include_Tax) Then
                                Dim _rate As Double = 0
                                Dim _base As Double = 0


                                _base = (ItemRow.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (CDbl(ItemRow.IGST) / 100))


                                _rate = Math.Round(
                                    (GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + _base _
                                    , 2)


                                SetRowValue(GridView1, col1rate, _rate)
                                Dim str As String = _rate.ToString()
                                ' The alert shows the user the item's original selling price next
                                ' to the recalculated rate.
                                alert(Me, "Sale value included", "This item current prise is" & ItemRow.Selling_Price.ToString & ". But now it is " & str)
                            Else
                                SetRowValue(GridView1, col1rate, ItemRow.Selling_Price)

                            End If
                        Catch ex As Exception
                            ' Any error in the tax-inclusive calculation falls back to the plain
                            ' selling price.
                            SetRowValue(GridView1, col1rate, ItemRow.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, ItemRow.Description)

                        ' IGST column visibility chooses the tax set. When it is visible, IGST is
                        ' copied and CGST and SGST are zeroed; otherwise IGST is zeroed and CGST
                        ' and SGST are copied. Comparing to "0.00" is numeric, so a zero rate is
                        ' written as a literal 0.
                        If colIGST.Visible Then
                            If CDbl(ItemRow.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, ItemRow.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If CDbl(ItemRow.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, ItemRow.CGST)
                            End If
                            If CDbl(ItemRow.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, ItemRow.SGST)
                            End If
                        End If
                        If CDbl(ItemRow.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, ItemRow.CESS)
                        End If
                        ' The focus moves to the third visible column and opens its editor, then
                        ' moves back to the first. UpdateCurrentRow then commits the new row. This
                        ' needs at least three visible columns.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the barcode box lets the next scan follow
                        ' straight away.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        ' An unknown barcode adds no row.
                        Msg("BarCode Not Found")
                    End If
                End If
            Else
                ' When validation fails, the user is told.
                Msg("Business Name not available")
            End If
        Catch ex As Exception
            ' Any exception is appended to log.txt under the Setting folder of the startup path,
            ' with a heading; the user sees nothing.
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Delivery Challan BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")), True)
        End Try
    End Sub
End Class
