' Turns a scanned barcode into a new line on the sale-return grid and maps Ctrl key shortcuts to
' the form's ribbon actions. On Enter in the barcode box, the item is looked up for the current
' company and a grid row is added and filled with its type, HSN/SAC, quantity, discount, rate,
' description and tax rates. The rate depends on whether the item's selling price already includes
' tax. Any exception in either handler is appended to a log file under the application's Setting
' folder instead of being shown.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Holds an item id, a quantity and an invoice id together in one record.
    ''' </summary>
    Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Double
        Public Property InvoicrID As Integer
    End Class

    ''' <summary>
    ''' Validation runs on every key press, but only Enter triggers the lookup and adds a row.
    ''' </summary>
    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            If DxValidationProvider1.Validate() Then

                If e.KeyCode = Keys.Enter Then 'Add new row
                    ' The data context is created per scan and disposed when the row is done, so
                    ' the item values are read straight from the query result.
                    Using db As New NewsDBMLDataContext
                    Dim items = db.Itemslinqtables
                    ' FirstOrDefault takes the first item with a matching barcode in the current
                    ' company, so duplicate barcodes resolve to whichever row the query returns
                    ' first.
                    Dim item As Itemslinqtable = (From i In items
                                                       Where i.SKU_Barcode = TxtBarcode.Text _
                                                          And i.Company_Code = _CompanyCode).FirstOrDefault

                    If item IsNot Nothing Then

                        ' AddNewRow focuses the new row, so every SetRowValue call below writes
                        ' into that row.
                        GridView1.AddNewRow()

                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        'Expire Date
                        Try
                            ' If the item has no expiry date, reading .Value throws and the empty
                            ' Catch skips the warning; the row is still added.
                            If item.ExpireDate.Value <> Nothing Then
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)

                        ' A null discount converts to an empty string here, so the row gets 0.0
                        ' instead of a blank discount.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If

                        Try
                            ' When the selling price includes tax, the rate is reduced by the tax
                            ' share as in the formula below. Otherwise the stored selling price is
                            ' used as the rate.
                            If item.Sell_Include_Tax = True Then

                                Dim newRate, preTaxPrice As Double
                                newRate = 0.0
                                preTaxPrice = 0.0

                                'formula :  preTaxPrice = item.Selling_Price - Discount
                                '           preTaxPrice =  preTaxPrice / [1 + (gst /100)]
                                '           newRate  =  (discount * qty ) + preTaxPrice

                                preTaxPrice = Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(item.IGST) / 100)
                                ' Worked example: with a price of 118, discount 10, IGST 18 and
                                ' quantity 1, preTaxPrice = 108 / 1.18 = 91.5254 and newRate = 10 × 1 +
                                ' 91.5254, which rounds to 101.53. The IGST rate is used here even
                                ' when the row is filled with CGST and SGST.
                                newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + (preTaxPrice)), 2)
                                SetRowValue(GridView1, col1rate, newRate)

                                Dim rateText As String = newRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & item.Selling_Price.ToString & ". But now it is " & rateText)

                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)
                            End If
                        Catch ex As Exception
                            ' If the tax-inclusive calculation throws, for example on a null price
                            ' or tax value, the plain selling price is used as the rate.
                            SetRowValue(GridView1, col1rate, item.Selling_Price)
                        End Try

                        SetRowValue(GridView1, colDescription, item.Description)
                        ' A visible IGST column marks an interstate sale, which uses IGST only;
                        ' otherwise CGST and SGST are filled and IGST is zeroed, so a row never
                        ' carries both kinds.
                        If colIGST.Visible Then 'Check  SetGST Grid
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
                        ' CESS is filled in both cases, and a zero rate is stored as a literal 0.
                        If Convert.ToDouble(item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If


                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle

                        ' The focus moves to the third visible column and then back to the first,
                        ' opening an editor each time, before the row is committed.
                        GridView1.FocusedColumn = GridView1.VisibleColumns.Item(2)
                        GridView1.ShowEditor()
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns.Item(0)
                        GridView1.ShowEditor()
                        ' UpdateCurrentRow commits the new row to the grid's data source, so it
                        ' stays even if the user scans again at once.
                        GridView1.UpdateCurrentRow()

                        ' The box is cleared and focused again so the next scan starts from empty
                        ' input.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()

                    Else
                        Msg("BarCode Not Found")
                    End If
                    End Using

                End If
            Else
                ' This branch runs when validation fails, for example when a required field on the
                ' form is empty.
                RepositoryItemSearchLookUpEdit1.ValueMember = "id"
                Msg("Business Name not available")
            End If
        Catch ex As Exception
            ' Errors are only appended to the log file, so a failed scan leaves the form with no
            ' message and possibly a half-filled row.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Return1 BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmSaleInvoice_Return1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' The ribbon handlers are called with Nothing for sender and event args, so they must
            ' not use either.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                'Save
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                'Close
                MyBase.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                'Barcode
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                'Item
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' A shortcut that fails is only logged, the same way as in the barcode handler.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice Return1 MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
