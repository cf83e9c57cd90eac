' Turns a scanned barcode into a new sale invoice grid row and handles the form's Ctrl-key
' shortcuts. On Enter, the barcode box is validated and the item is looked up for the current
' company. Its type, HSN/SAC code, quantity 1, discount, rate, description and tax percentages are
' then written into a freshly added row, and the box is cleared for the next scan. Errors in
' either handler are appended to Setting\log.txt under the startup path instead of being shown to
' the user.
Imports DevExpress.XtraEditors
Imports System.Linq
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            If (e.KeyCode = System.Windows.Forms.Keys.Enter) Then
                If (DxValidationProvider1.Validate) Then
                    ' Queries through a new data context on each scan and takes the first item
                    ' matching both barcode and company code, so barcodes shared across companies
                    ' stay separate.
                    Dim item As Itemslinqtable = (From i In (New NewsDBMLDataContext()).Itemslinqtables Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode Select i).FirstOrDefault()
                    If (item IsNot Nothing) Then
                        ' The SetRowValue calls below fill the row that AddNewRow has just
                        ' created.
                        GridView1.AddNewRow()
                        SetRowValue(GridView1, colItem, item.id)
                        SetRowValue(GridView1, colType, item.Type)
                        ' If ExpireDate holds no value, reading .Value throws and the empty catch
                        ' skips the warning, so items without a date are added silently.
                        Try
                            If (item.ExpireDate.Value <> DateTime.MinValue) Then
                                If Now >= Convert.ToDateTime(item.ExpireDate) Then
                                    Msg("W:Keep in mind that item date has been expired!")
                                End If
                            End If

                        Catch ex As Exception

                        End Try

                        SetRowValue(GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(GridView1, colQuantity, 1)
                        ' A null discount converts to an empty string, so it is stored as 0.
                        If Convert.ToString(item.Discount) = "" Then
                            SetRowValue(GridView1, col1discount, 0.00)
                        Else
                            SetRowValue(GridView1, col1discount, item.Discount)
                        End If

                        Try
                            If item.Sell_Include_Tax = True Then
                                Dim newRate As Double = 0
                                Dim preTaxPrice As Double = 0


                                ' For tax-inclusive prices, the IGST percentage is taken out of
                                ' the discounted price. For example, price 118, discount 10, IGST
                                ' 18 gives (118 - 10) / 1.18 = 91.5254.
                                preTaxPrice = Convert.ToDouble(item.Selling_Price - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(item.IGST) / 100)
                                ' Adds the discount times the quantity back to the pre-tax price
                                ' and rounds to 2 places. With the numbers above and quantity 1,
                                ' this is 10 + 91.5254 = 101.53.
                                newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity)) + preTaxPrice), 2)


                                SetRowValue(GridView1, col1rate, newRate)
                                Dim ItemRate As String = newRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & item.Selling_Price.ToString & ". But now it is " & ItemRate)
                            Else
                                SetRowValue(GridView1, col1rate, item.Selling_Price)
                            End If
                        Catch ex As Exception
                            SetRowValue(GridView1, col1rate, item.Selling_Price)
                        End Try


                        SetRowValue(GridView1, colDescription, item.Description)
                        ' A visible IGST column means a single integrated tax, so CGST and SGST
                        ' are zeroed. Otherwise IGST is zeroed and the split taxes are copied.
                        If (colIGST.Visible = True) Then
                            If (Convert.ToDouble(item.IGST) = "0.00") Then
                                SetRowValue(GridView1, colIGST, 0.00)
                            Else
                                SetRowValue(GridView1, colIGST, item.IGST)
                            End If

                            SetRowValue(GridView1, colCGST, 0)
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colIGST, 0)
                            If (Convert.ToDouble(item.CGST) = "0.00") Then
                                SetRowValue(GridView1, colCGST, 0.00)
                            Else
                                SetRowValue(GridView1, colCGST, item.CGST)
                            End If
                            If (Convert.ToDouble(item.SGST) = "0.00") Then
                                SetRowValue(GridView1, colSGST, 0)
                            Else
                                SetRowValue(GridView1, colSGST, item.SGST)
                            End If
                        End If

                        ' CESS is copied in both tax modes.
                        If (Convert.ToDouble(item.CESS) = "0.00") Then
                            SetRowValue(GridView1, colCESS, 0)
                        Else
                            SetRowValue(GridView1, colCESS, item.CESS)
                        End If

                        ' Opens an editor on the third visible column and then on the first,
                        ' leaving focus at the start of the new row.
                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                        GridView1.ShowEditor()

                        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                        GridView1.ShowEditor()

                        ' Commits the new row before the barcode box is cleared and refocused for
                        ' the next scan.
                        GridView1.UpdateCurrentRow()
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()
                    Else
                        Msg("BarCode Not Found")
                    End If
                Else
                    ' Shown when the validation provider rejects the form's inputs.
                    Msg("Business Name not available")
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Sale Invoice BarCode" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub New_Sale_Invoice_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception

            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "Sale Invoice MyBase.KeyDown " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Pairs an item id and quantity with an invoice id.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Double
        Public Property InvoicrID As Integer
    End Class

End Class
