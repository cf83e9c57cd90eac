' Turns a scanned barcode into a new quotation grid row and maps Ctrl shortcuts on the form to
' ribbon button handlers. The barcode handler acts only on Enter after the validation provider
' passes. It looks up the item for the current company, adds a row, and fills quantity 1,
' discount, rate, description and tax columns. It then cycles editor focus, commits the row, and
' clears and refocuses the barcode box. An exception in either handler is appended to log.txt in
' the Setting folder beside the executable.
Imports DevExpress.XtraReports.UI

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item ID, its quantity and the quotation ID into one record.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property QuotationID As Integer

    End Class
    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Only Enter is handled; validation runs then. If it fails, nothing is scanned.
            If e.KeyCode <> Keys.Enter Then Exit Sub
            If DxValidationProvider1.Validate Then
                If e.KeyCode = Keys.Enter Then
                    Dim _db As New NewsDBMLDataContext
                    ' Matches on both the barcode text and _CompanyCode. If several items share a
                    ' barcode the first is used, and no match gives Nothing, which leads to the
                    ' "BarCode Not Found" message.
                    Dim _Item = (From i In _db.Itemslinqtables
                               Where
                               i.SKU_Barcode = TxtBarcode.Text And
                               i.Company_Code = _CompanyCode
                               Select i).FirstOrDefault
                    If _Item IsNot Nothing Then
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, _Item.id)
                        SetRowValue(GridView1, colType, _Item.Type)
                        Try
                            ' An expiry value equal to the default date literal counts as no
                            ' expiry. A null ExpireDate throws on .Value, and the empty Catch then
                            ' skips the warning without stopping the scan.
                            If _Item.ExpireDate.Value <> #12:00:00 AM# _
                            AndAlso Now >= Convert.ToDateTime(_Item.ExpireDate) Then
                                Msg("W:Keep in mind that item date has been expired!")
                            End If
                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, _Item.HSN_SAC)

                        SetRowValue(GridView1, colQuantity, 1)
                        ' A missing discount converts to an empty string and is stored as 0.
                        If Convert.ToString(_Item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.0)
                        Else
                            SetRowValue(GridView1, col1discount, _Item.Discount)
                        End If

                        Try
                            If _Item.Sell_Include_Tax = True Then
                                Dim newRate As Double = 0
                                Dim preTaxPrice As Double = 0
                                ' Strips tax using only the IGST percentage, even when CGST and
                                ' SGST are the visible columns. For example, price 118, discount
                                ' 10 and IGST 18 give 108 / 1.18 = 91.5254.
                                preTaxPrice = Convert.ToDouble(_Item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + (Convert.ToDouble(_Item.IGST) / 100))

                                ' Adds the discount times quantity back to the pre-tax price and
                                ' rounds to 2 places, so the example above gives 10 × 1 + 91.5254
                                ' = 101.53.
                                newRate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + preTaxPrice), 2)

                                SetRowValue(GridView1, col1rate, newRate)

                                Dim rateText = newRate.ToString

                                alert(Me, "Sale value included", "This item current prise is" + _Item.Selling_Price.ToString + ". But now it is " + rateText)
                            Else
                                SetRowValue(GridView1, col1rate, _Item.Selling_Price)
                            End If

                        Catch ex As Exception
                            ' Any conversion or lookup failure in the tax-inclusive calculation
                            ' falls back to the plain selling price.
                            SetRowValue(GridView1, col1rate, _Item.Selling_Price)

                        End Try
                        SetRowValue(GridView1, colDescription, _Item.Description)
                        ' A visible IGST column selects the single-rate case, where IGST is filled
                        ' and CGST and SGST are zeroed. Otherwise IGST is zeroed and the split
                        ' rates are filled.
                        If colIGST.Visible = True Then
                            ' VB coerces the string to a Double here, so this branch is taken when
                            ' the rate is zero.
                            If Convert.ToDouble(_Item.IGST) = "0.00" Then
                                SetRowValue(GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(GridView1, colIGST, _Item.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)

                            If Convert.ToDouble(_Item.CGST) = "0.00" Then
                                SetRowValue(GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(GridView1, colCGST, _Item.CGST)
                            End If
                            If Convert.ToDouble(_Item.SGST) = "0.00" Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, _Item.SGST)
                            End If
                        End If

                        If Convert.ToDouble(_Item.CESS) = "0.00" Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, _Item.CESS)
                        End If

                        ' Assigning FocusedRowHandle to itself keeps the new row current. The
                        ' editor opens on the third visible column, then on the first, before
                        ' UpdateCurrentRow commits the row.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        GridView1.UpdateCurrentRow()
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()

                    Else

                        Msg("BarCode Not Found")
                    End If
                End If
            Else
                Msg("Business Name not available")
            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Quotation1 BarCode" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub Frm_Quotation1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then 'Ctrl+S
                Call BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                Call BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                Call BarButtonItem6_ItemClick(Nothing, Nothing)
            End If


        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Quotation1 MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
