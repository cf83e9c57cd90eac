' Handles a point-of-sale sale-return form, where entering an invoice number loads that invoice's
' customer, addresses and item list, and scanning a barcode adds a priced, taxed row to the return
' grid. Both lookups filter by the shared _CompanyCode, so results never cross companies. A
' barcode row is built field by field through SetRowValue on the new grid row and committed with
' UpdateCurrentRow before the barcode box is cleared for the next scan. Failures in the handlers
' are appended to Setting\log.txt under the startup path instead of being shown.
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
Imports System.IO
Imports Bunifu
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item ID, its quantity and an invoice ID into one record.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Integer
        Public Property InvoicrID As Integer
    End Class

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            Using db As New DataClasses1DataContext
                ' If several invoices share the typed number within the company, the one with the
                ' highest id is used.
                Dim invoice As Sale_Invoice = (From i In db.Sale_Invoices
                                          Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode
                                          Order By i.id Descending
                                          Select i).FirstOrDefault
                ' When no invoice matches, nothing is cleared, so the fields keep whatever an
                ' earlier lookup put there.
                If Not invoice Is Nothing Then
                    DateEdit1.DateTime = Now
                    ' Business_Name on the invoice holds the business id as text; Val turns it
                    ' into a number, and text that is not numeric becomes 0.
                    Dim business As linqBusiness = (From i In db.linqBusinesses
                                               Where i.id = Val(invoice.Business_Name) And i.Company_Code = _CompanyCode
                                               Order By i.id Descending
                                               Select i).FirstOrDefault
                    If Not business Is Nothing Then
                        TextEdit2.Text = business.Business_Name
                    End If
                    Me.ReferenceTextEdit.Text = invoice.Reference
                    Me.AdvanceTextEdit.EditValue = invoice.Advance
                    CType(Me.TextEdit4, DevExpress.XtraEditors.TextEdit).Text = invoice.Shipping_Address
                    CType(Me.TextEdit3, DevExpress.XtraEditors.TextEdit).Text = invoice.Billing_Address
                    ' The item list is filled by the invoice's internal id, not by the number
                    ' typed into TextEdit1.
                    Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, invoice.id)

                End If

            End Using

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SaleInvoice Return TextEdit1.EditValueChanged " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub TxtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtBarcode.KeyDown
        Try

            ' Validation runs on every key press in the barcode box, before the Enter check, so a
            ' failed validation shows its message even for ordinary keys.
            Dim isValid As Boolean = DxValidationProvider1.Validate()
            If (isValid) Then

                If (e.KeyCode = Keys.Enter) Then
                    Using db As New NewsDBMLDataContext
                    ' No ordering is applied, so if two items share a barcode the row may come
                    ' from either.
                    Dim item As Itemslinqtable = (From i In db.Itemslinqtables
                                               Where i.SKU_Barcode = TxtBarcode.Text And i.Company_Code = _CompanyCode
                                       Select i).FirstOrDefault()

                    If (Not item Is Nothing) Then

                        ' Every following SetRowValue writes into this new row, so it has to exist
                        ' before any value is set.
                        Me.GridView1.AddNewRow()


                        SetRowValue(Me.GridView1, colItem, item.id)
                        SetRowValue(Me.GridView1, colType, item.Type)

                        Try
                            ' A null ExpireDate makes .Value throw, and the empty Catch lets the
                            ' row be built without any warning.
                            If (item.ExpireDate.Value <> #12:00:00 AM# _
                            AndAlso Now >= Convert.ToDateTime(item.ExpireDate)) Then
                                Msg("W:Keep in mind that item date has been expired!")
                            End If

                        Catch ex As Exception

                        End Try


                        SetRowValue(Me.GridView1, colhsn_sac, item.HSN_SAC)
                        SetRowValue(Me.GridView1, colQuantity, 1)

                        ' A null discount converts to an empty string, so the row gets 0.0 instead
                        ' of Nothing.
                        If (Convert.ToString(item.Discount) = "") Then
                            SetRowValue(Me.GridView1, col1discount, 0.0)

                        Else
                            SetRowValue(Me.GridView1, col1discount, item.Discount)
                        End If


                        Try
                            If (item.Sell_Include_Tax = True) Then
                                Dim preTaxPrice As Double = 0.0
                                Dim newRate As Double = 0.0
                                ' A price that includes tax is turned into a pre-tax rate using
                                ' IGST only, even when CGST/SGST are the active columns. The
                                ' discount is then added back, times the quantity, which is 1
                                ' here. Example: price 118, discount 10, IGST 18 gives preTaxPrice = 108 /
                                ' 1.18 = 91.5254, so the rate is 10 + 91.5254 = 101.53.
                                preTaxPrice = Convert.ToDouble(item.Selling_Price - GetRowValue(Me.GridView1, col1discount)) / (1 + (Convert.ToDouble(item.IGST) / 100))
                                ' The 2 decimal rounding is applied here, after the discount times
                                ' quantity is added back.
                                newRate = Math.Round(Convert.ToDouble(GetRowValue(Me.GridView1, col1discount) * Convert.ToDouble(GetRowValue(Me.GridView1, colQuantity)) + preTaxPrice), 2)
                                SetRowValue(Me.GridView1, col1rate, newRate)
                                Dim rateText As String = newRate.ToString
                                alert(Me, "Sale value included", "This item current prise is" & item.Selling_Price.ToString & ". But now it is " & rateText)

                            Else
                                SetRowValue(Me.GridView1, col1rate, item.Selling_Price)
                            End If

                        Catch ex As Exception
                            SetRowValue(Me.GridView1, col1rate, item.Selling_Price)
                        End Try

                        SetRowValue(Me.GridView1, colDescription, item.Description)

                        ' Which tax scheme applies is chosen by whether the IGST column is
                        ' visible: IGST alone, or CGST plus SGST. The other scheme is zeroed, so a
                        ' row never carries both.
                        If (colIGST.Visible = True) Then
                            If (Convert.ToDouble(item.IGST) = "0.00") Then
                                SetRowValue(Me.GridView1, colIGST, 0.0)
                            Else
                                SetRowValue(Me.GridView1, colIGST, item.IGST)
                            End If

                            SetRowValue(Me.GridView1, colCGST, 0)
                            SetRowValue(Me.GridView1, colSGST, 0)
                        Else
                            SetRowValue(Me.GridView1, colIGST, 0)
                            If (Convert.ToDouble(item.CGST) = "0.00") Then
                                SetRowValue(Me.GridView1, colCGST, 0.0)
                            Else
                                SetRowValue(Me.GridView1, colCGST, item.CGST)
                            End If


                            If (Convert.ToDouble(item.SGST) = "0.00") Then
                                SetRowValue(Me.GridView1, colSGST, 0)
                            Else
                                SetRowValue(Me.GridView1, colSGST, item.SGST)
                            End If
                        End If


                        ' CESS is set the same way under either tax scheme.
                        If (Convert.ToDouble(item.CESS) = "0.00") Then
                            SetRowValue(Me.GridView1, colCESS, 0)
                        Else
                            SetRowValue(Me.GridView1, colCESS, item.CESS)
                        End If


                        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
                        ' The cursor moves to the third visible column and then back to the first,
                        ' opening the editor each time, before UpdateCurrentRow commits the new
                        ' row.
                        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns.Item(2)
                        Me.GridView1.ShowEditor()

                        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
                        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns.Item(0)
                        Me.GridView1.ShowEditor()
                        Me.GridView1.UpdateCurrentRow()
                        ' Clearing and refocusing the box lets the next scan start at once.
                        TxtBarcode.Text = ""
                        TxtBarcode.Focus()

                    Else
                        Msg("BarCode Not Found")
                    End If
                    End Using
                End If
            Else
                ' When validation fails, no lookup is done: the lookup editor's ValueMember is set
                ' to "id" and a message is shown.
                CType(Me.RepositoryItemSearchLookUpEdit1, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).ValueMember = "id"
                Msg("Business Name not available")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun BarCode" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmSaleInvoice_Return_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Moves grid focus to the first visible column of the current row and commits any pending
    ''' edits there.
    ''' </summary>
    Private Sub FocusFirstCell()
        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns.Item(0)
        Me.GridView1.UpdateCurrentRow()
    End Sub
End Class
