' Fills and recalculates purchase-order lines in GridView1 from two inputs: a flyout where a gross
' bill amount and rate are split into taxable value, discount and tax amounts, and a barcode box
' that looks up an item with LINQ to SQL and adds it as a new line. Both paths write cells with
' SetRowValue and then commit with UpdateCurrentRow. The flyout path reads back through the
' focused row handle the cells it has just written, so those writes must come before the reads.
' The txtBillAmt, txtRate and txtDis boxes are cleared after each flyout use. Form-level Ctrl
' shortcuts call the ribbon button handlers.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Export
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Bunifu
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq
Imports System.Web
Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item id, its quantity and an order id into one record; no code in this file
    ''' creates or reads it.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property OrderID As Integer
    End Class

    ''' <summary>
    ''' Works backwards from a gross bill amount to the row's parts, for example bill 118 with 18%
    ''' total tax gives taxable 100, rate 110 gives discount 10, IGST 18% gives 18.00 and the total
    ''' is rebuilt as 118.00.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try

            ' Both the bill amount and the rate must be non-blank; otherwise nothing in the grid
            ' changes.
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                ' A zero quantity skips the recalculation. Otherwise the quantity is forced to 1,
                ' so per-unit and total figures match.
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) <> 0 Then
                    SetRowValue(GridView1, colQuantity, "1")


                    ' This is a provisional total; it is overwritten further down with the sum of
                    ' the taxable value and the tax amounts.
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString), 2))
                    Dim _taxable As Double
                    ' Removes all four tax percentages together: taxable = bill / (1 +
                    ' (CESS+IGST+SGST+CGST)/100), for example 118 / 1.18 = 100.
                    _taxable = Convert.ToDouble(txtBillAmt.Text.ToString) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    ' Stored as a fixed-point string ("F", two decimals), and read back later as
                    ' "Taxable Values".
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(_taxable).ToString("F"))


                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString), 2))

                    ' The discount is the entered rate minus the back-calculated taxable value.
                    ' Because quantity is 1, the same figure goes into both the single and the
                    ' total discount.
                    Dim _singlediscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")), 2)
                    SetRowValue(GridView1, col1discount, _singlediscount)
                    SetRowValue(GridView1, colTotalDiscount, _singlediscount)

                    ' Each tax amount has its own Try, so a failed conversion clears the inputs
                    ' but the remaining taxes are still tried. A zero percentage leaves that
                    ' amount column as it was.
                    Try
                        If CDbl(Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2)) <> 0 Then
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex4 As Exception

                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) <> 0 Then
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex5 As Exception

                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) <> 0 Then
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex2 As Exception

                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) <> 0 Then
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex3 As Exception

                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        ' The total is rebuilt from the rounded parts, so it can differ from the
                        ' entered bill amount by rounding, such as a cent.
                        Dim totalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, (totalAmount))
                    Catch ex As Exception

                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try

                    ' Commits the edited cells of the focused row to the grid's data source.
                    GridView1.UpdateCurrentRow()

                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' Runs whether or not the quantity check passed, so a zero-quantity row still
                ' clears the inputs and closes the flyout.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")
            End If
        Catch ex As Exception
            ' Any conversion failure outside the inner Try blocks discards the row's uncommitted
            ' edits.
            GridView1.CancelUpdateCurrentRow()
            MessageBox.Show("Please Enter a valid value.")
        End Try
    End Sub

    ''' <summary>
    ''' Validation runs on every key press, before the Enter check, so "Fill Data" can appear for
    ''' any key while validation fails.
    ''' </summary>
    Private Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try

            If DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then

                    Dim db = New NewsDBMLDataContext
                    ' Matches the exact barcode among non-deleted items of the current company and
                    ' takes the first match.
                    Dim item = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Is_Deleted = 0 And i.Company_Code = _CompanyCode Select i).FirstOrDefault
                    If item IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        Try
                            ' A null expiry date is skipped. A past date only warns, and the item
                            ' is still added. Date conversion errors are ignored.
                            If item.ExpireDate = Nothing Then
                            ElseIf Now >= Convert.ToDateTime(item.ExpireDate) Then
                                Msg("W:Item Date expired")
                            End If
                        Catch ex As Exception
                        End Try
                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)

                        ' A null or empty item discount becomes 0 so the rate formula below has a
                        ' number.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)

                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If


                        Try

                            ' For tax-inclusive purchase prices only IGST is removed, then
                            ' discount × quantity is added back, for example price 118, IGST 18,
                            ' discount 5, quantity 1 gives 100 + 5 = 105.00. The alert shows the
                            ' old price and the new one.
                            If item.Purchase_Include_Tax Then
                                Dim _ptaxable As Double = 0
                                Dim _prate As Double = 0
                                _ptaxable = Convert.ToDouble(item.Purchase_Price) / (1 + (Convert.ToDouble(item.IGST) / 100))

                                _prate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + _ptaxable), 2)

                                SetRowValue(GridView1, col1rate, _prate.ToString)
                                Dim pPrice As String = _prate.ToString
                                alert(Me, "Purchase value included", "This item current price is " & item.Purchase_Price.ToString & ". But now it is " & pPrice)
                            Else
                                If Convert.ToString(item.Purchase_Price) = "" Then
                                    SetRowValue(GridView1, col1rate, 0.0)
                                Else
                                    SetRowValue(GridView1, col1rate, item.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception

                            ' On any failure in the inclusive-price math, the rate falls back to
                            ' the stored purchase price, or 0 when it is empty.
                            If Convert.ToString(item.Purchase_Price) = "" Then
                                SetRowValue(GridView1, col1rate, 0.0)
                            Else
                                SetRowValue(GridView1, col1rate, item.Purchase_Price)
                            End If
                        End Try


                        SetRowValue(GridView1, colDescription, item.Description)

                        ' The visibility of the IGST column chooses between integrated tax alone
                        ' and the CGST/SGST pair. The other side is zeroed so only one scheme
                        ' carries values.
                        If colIGST.Visible = True Then

                            ' VB converts the "0.00" literal to a number for this comparison, so
                            ' this is a zero test on the item's rate.
                            If Convert.ToDouble(item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else

                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If
                        ' CESS is applied under both tax schemes.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        ' Moves to the third visible column and then to the first, opening an
                        ' editor on each. At least three visible columns are needed, or the
                        ' exception goes to the log.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)

                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

                        GridView1.ShowEditor()

                        ' Commits the new row, then empties and refocuses the barcode box so the
                        ' next scan can follow at once.
                        GridView1.UpdateCurrentRow()
                        txtBorcode.Text = ""
                        txtBorcode.Focus()
                    Else
                        ' No active item with this barcode exists for the company, so no row is
                        ' added.
                        Msg("BarCode Not Found")

                    End If
                End If
            Else
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Appends the exception and the tail of its stack trace, starting at the last "c", to
            ' Setting\log.txt under the application folder.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " New Purchase  Order txtborcode.KeyDown " & System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub FrmNewPurchase_Order_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then

                BarButtonItem1_ItemClick(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then

                BarButtonItem2_ItemClick(Nothing, Nothing)

            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then

                BarButtonItem5_ItemClick(Nothing, Nothing)

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & " New Purchase Order MyBase.KeyDown " & System.Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Moves focus to the first visible column of the current row and commits that row's pending
    ''' edits.
    ''' </summary>
    Private Sub FocusFirstColumn()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub

End Class
