' Fills purchase order grid rows in two ways and maps the form's keyboard shortcuts. The bill
' amount and rate boxes recompute the focused row backwards from the bill amount: taxable value
' first, then discount, each tax amount and the total, before the row is committed. Scanning a
' barcode and pressing Enter looks the item up for the current company and appends a new row with
' its tax rates, discount and purchase rate. Ctrl key combinations call the ribbon button handlers
' or close the form. Each handler's unhandled failures are appended to Setting\log.txt under the
' startup folder.
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Imports DevExpress.XtraBars.Ribbon

Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property OrderID As Integer
    End Class
    ''' <summary>
    ''' Recomputes the focused row from txtBillAmt and txtRate and then closes FlyoutPanel1. The tax
    ''' percentages already in the row drive the calculation, so they must be filled before this
    ''' runs.
    ''' </summary>
    Private Sub WindowsUIButtonPanel2_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel2.Click
        Try
            ' Both boxes must hold text. Otherwise the row is left alone and the user is prompted.
            If txtBillAmt.Text.ToString.Trim <> "" And txtRate.Text.ToString.Trim <> "" Then
                ' A zero quantity leaves the row untouched. A missing quantity makes the conversion throw,
                ' which the outer Catch logs.
                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) = 0 Then

                Else

                    ' Quantity is forced to 1, so the bill amount stands for the whole line. The
                    ' total is seeded with the bill amount here and replaced by the recomputed sum
                    ' further down.
                    SetRowValue(GridView1, colQuantity, "1")
                    SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(txtBillAmt.Text.ToString()), 2))

                    Dim taxableValue As Double = 0
                    ' Strips every tax percentage out of the bill amount. For example, a bill of
                    ' 118 with IGST 18 and the other rates 0 gives 118 / 1.18 = 100.
                    taxableValue = Convert.ToDouble(txtBillAmt.Text.ToString()) / (1 + ((Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100))
                    SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                    SetRowValue(GridView1, col1rate, Math.Round(Convert.ToDouble(txtRate.Text.ToString()), 2))

                    ' The discount is the entered rate minus the taxable value, so a rate of 120
                    ' against a taxable value of 100 gives 20. A rate below the taxable value
                    ' gives a negative discount. Because the quantity is 1, the per-unit and total
                    ' discount get the same value.
                    Dim Dis As Double = Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Rate")) - Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values"))
                    SetRowValue(GridView1, col1discount, Math.Round(Dis, 2))
                    SetRowValue(GridView1, colTotalDiscount, Math.Round(Dis, 2))

                    ' Each tax block writes its amount, taxable value times percentage / 100, only
                    ' when that percentage is nonzero. A zero percentage leaves whatever amount
                    ' the row already held. A failure clears the input boxes, but the next blocks
                    ' still run because they read only the grid.
                    Try
                        If Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) = 0 Then

                        Else
                            SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) = 0 Then

                        Else
                            SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) = 0 Then

                        Else
                            SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    Try
                        If CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) = 0 Then

                        Else
                            SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                        End If
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try


                    Try
                        Dim Total As Double
                        ' Sums the taxable value and all four tax amounts. Continuing the example,
                        ' 100 + 18 IGST = 118, which returns the bill amount apart from rounding.
                        Total = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                        SetRowValue(GridView1, colTotalAmt_, Total)
                    Catch ex As Exception
                        txtBillAmt.Text = ""
                        txtRate.Text = ""
                        txtDis.Text = ""
                    End Try
                    ' Commits the edited values to the row's data source.
                    GridView1.UpdateCurrentRow()


                    txtBillAmt.Text = ""
                    txtRate.Text = ""
                    txtDis.Text = ""
                    FlyoutPanel1.HideBeakForm(True)
                End If
                ' Runs for the zero-quantity case as well, so the boxes are cleared and the flyout
                ' is closed either way.
                txtBillAmt.Text = ""
                txtRate.Text = ""
                txtDis.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            Else
                MessageBox.Show("Please Enter some value.")

            End If
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup folder, the row's changes
            ' are cancelled and the user is told.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1  WindowsUIButtonPanel2.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Discards uncommitted edits so a half-computed row is not kept.
            GridView1.CancelUpdateCurrentRow()
            MessageBox.Show("Please Enter a valid value.")

        End Try
    End Sub
    ''' <summary>
    ''' On Enter, turns a scanned barcode into a new grid row filled from the matching item record.
    ''' </summary>
    Private Sub txtBorcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBorcode.KeyDown
        Try
            ' Validation runs on every key press, not only Enter. While the form is invalid, any
            ' key shows "Fill Data".
            If DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' The lookup is limited to _CompanyCode. FirstOrDefault takes the first match
                    ' when several items share a barcode, and gives Nothing when none do.
                    Dim item As Itemslinqtable = (From i In db.Itemslinqtables Where i.SKU_Barcode = txtBorcode.Text And i.Company_Code = _CompanyCode).FirstOrDefault
                    If Not item Is Nothing Then
                        ' AddNewRow focuses the grid's new-item row, which the following
                        ' SetRowValue calls fill.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        Try
                            ' The default date literal means no expiry is set. An expired item
                            ' only triggers a warning and is still added. Errors while converting
                            ' the date are ignored.
                            If item.ExpireDate = #12:00:00 AM# Then

                            Else
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Item Date expired")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' Convert.ToString gives an empty string for a missing discount, so the
                        ' row gets 0 instead.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If
                        Try
                            If item.Purchase_Include_Tax = True Then
                                Dim preTaxPrice As Double = 0
                                Dim newRate As Double = 0
                                ' Only IGST is removed from a tax-inclusive purchase price, even
                                ' when CGST and SGST apply. With a price of 118 and IGST 18, the
                                ' pre-tax price is 100.
                                preTaxPrice = Convert.ToDouble(item.Purchase_Price) / (1 + Convert.ToDouble(item.IGST) / 100)
                                ' Adds the discount times the quantity back onto the pre-tax
                                ' price. A discount of 5 with quantity 1 turns 100 into a rate of
                                ' 105.
                                newRate = Math.Round((CDbl(GetRowValue(GridView1, col1discount)) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + preTaxPrice, 2)
                                SetRowValue(GridView1, col1rate, newRate.ToString)
                                Dim rateText As String = newRate.ToString
                                alert(Me, "Purchase value included", "This item current price is " + item.Purchase_Price.ToString + ". But now it is " + rateText)
                            Else
                                If Convert.ToString(item.Purchase_Price) = "" Then
                                    SetRowValue(GridView1, col1rate, 0)
                                Else
                                    SetRowValue(GridView1, col1rate, item.Purchase_Price)
                                End If
                            End If
                        Catch ex As Exception
                            ' If the tax-inclusive calculation throws, the raw purchase price is
                            ' used unchanged, or 0 when it is missing.
                            If Convert.ToString(item.Purchase_Price) = "" Then
                                SetRowValue(GridView1, col1rate, 0)
                            Else
                                SetRowValue(GridView1, col1rate, item.Purchase_Price)
                            End If
                        End Try

                        SetRowValue(GridView1, colDescription, item.Description)
                        ' Whether the IGST column is visible decides the scheme: IGST alone, or
                        ' CGST plus SGST. The other side is zeroed, so the bill amount handler's
                        ' sum never counts both.
                        If colIGST.Visible = True Then
                            ' The string "0.00" is converted to Double for the comparison, so this
                            ' is a zero test on the rate.
                            If Convert.ToDouble(item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If
                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If Convert.ToDouble(item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If Convert.ToDouble(item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If
                        ' CESS is filled under both schemes.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        ' Sets the focused row to itself, then opens an editor in the third and
                        ' then the first visible column of the new row before UpdateCurrentRow
                        ' commits it.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()
                        GridView1.UpdateCurrentRow()
                        ' Clears and refocuses the barcode box so the next scan can follow at
                        ' once.
                        txtBorcode.Text = ""
                        txtBorcode.Focus()

                    Else
                        Msg("BarCode Not Found")
                    End If

                End If
            Else
                Msg("Fill Data")
            End If
        Catch ex As Exception
            ' Failures here are only logged. Unlike the bill amount handler, no message is shown
            ' and no row edit is cancelled.
            System.IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + " New Purchase Order1 txtborcode.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmNewPurchase_Order1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                ' The handler is called directly with Nothing for both sender and event arguments.
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " New Purchase Order1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
