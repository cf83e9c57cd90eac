' Loads an existing sale invoice into the return form and adds item rows to the return grid by
' barcode scan. Typing an invoice number finds the latest matching invoice for the current
' company. It then fills the customer, reference, advance and address fields and refills the item
' list table adapter for that invoice. Pressing Enter in the barcode box, once validation passes,
' finds the item by SKU barcode, appends a grid row with its quantity, discount, rate and tax
' values, and commits it. Form shortcuts route to ribbon button handlers, and each handler appends
' exceptions to a text log under the startup path instead of raising them.
Imports System.IO
Imports System.Net.Mail

Imports DevExpress.XtraBars.Ribbon.ViewInfo

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Groups an item id, a quantity and an invoice id into one record.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Double
        Public Property InvoicrID As Integer
    End Class

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            Dim DB As New DataClasses1DataContext
            ' Several invoices can share an Invoice_ID, so ordering by id descending picks the
            ' newest one for this company. When nothing matches, the form is left unchanged.
            Dim i = (From r In DB.Sale_Invoices Where r.Invoice_ID = TextEdit1.Text And r.Company_Code = _CompanyCode Order By r.id Descending Select r).FirstOrDefault
            If i IsNot Nothing Then
                DateEdit1.DateTime = Now
                DateEdit2.DateTime = Now

                ' Business_Name on the invoice holds a business id as text. Val turns non-numeric
                ' text into 0, so such an invoice normally finds no business and the name box
                ' keeps its old text.
                Dim business = (From r In DB.linqBusinesses Where r.id = Val(i.Business_Name) And r.Company_Code = _CompanyCode Order By r.id Descending Select r).FirstOrDefault
                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name
                End If

                ReferenceTextEdit.Text = i.Reference
                AdvanceTextEdit.EditValue = i.Advance

                TextEdit6.Text = i.Eco__Merchant_Id
                TextEdit5.Text = i.Eco__Ope__GSTTin

                TextEdit4.Text = i.Shipping_Address
                TextEdit3.Text = i.Billing_Address

                ' Loads the invoice's lines by its internal id, not by the typed Invoice_ID.
                Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, i.id)
            End If
        Catch ex As Exception
            ' The log entry adds the part of the stack trace from its last "c" onward after the
            ' full exception text.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SaleInvoice Return TextEdit1.EditValueChanged " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub TxtBarcode_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtBarcode.KeyDown
        Try
            ' Runs on every key press: if validation fails, no barcode is looked up, even for
            ' Enter.
            If DxValidationProvider1.Validate = True Then

            Else
                RepositoryItemSearchLookUpEdit1.ValueMember = "id"
                Msg("Business Name not available")
                Exit Sub
            End If

            ' Only Enter triggers the lookup, so a scanner must send Enter after the code.
            If e.KeyCode = Keys.Enter Then
                Using DB As New NewsDBMLDataContext
                Dim i = (From r In DB.Itemslinqtables Where r.SKU_Barcode = TxtBarcode.Text And r.Company_Code = _CompanyCode Select r).FirstOrDefault
                If i IsNot Nothing Then

                    ' The values written below go into this newly added row.
                    GridView1.AddNewRow()

                    SetRowValue(GridView1, colItem, i.id)

                    SetRowValue(GridView1, colType, i.Type)
                    Try
                        ' A null ExpireDate throws at .Value, and the empty Catch means no expiry
                        ' warning is shown for it.
                        If (i.ExpireDate.Value <> Nothing) _
                            AndAlso (Now >= Convert.ToDateTime(i.ExpireDate)) Then

                            Msg("W:Keep in mind that item date has been expired!")
                        End If
                    Catch ex As Exception

                    End Try

                    SetRowValue(GridView1, colhsn_sac, i.HSN_SAC)

                    SetRowValue(GridView1, colQuantity, 1)
                    ' A null discount converts to an empty string, so the row gets 0.0.
                    If Convert.ToString(i.Discount) = "" Then
                        SetRowValue(GridView1, col1discount, 0.0)
                    Else
                        SetRowValue(GridView1, col1discount, i.Discount)
                    End If

                    Try
                        If i.Sell_Include_Tax = True Then
                            Dim newRate As Double = 0.0
                            Dim preTaxPrice As Double = 0.0
                            ' Tax-inclusive price with 18% IGST, 118 selling price and 10 discount
                            ' gives preTaxPrice = (118 - 10) / 1.18 = 91.525. The divisor is the IGST rate
                            ' even when the CGST/SGST columns are in use.
                            preTaxPrice = (Convert.ToDouble((i.Selling_Price) - (GetRowValue(GridView1, col1discount)))) / (1 + (Convert.ToDouble(i.IGST) / 100))
                            ' Adds discount times quantity back onto the pre-tax price. With
                            ' quantity 1 and discount 10, the example above gives 91.525 + 10,
                            ' rounded to two places.
                            newRate = Math.Round(Convert.ToDouble(((GetRowValue(GridView1, col1discount)) * (Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + (preTaxPrice))), 2)
                            SetRowValue(GridView1, col1rate, newRate)

                            Dim rateText As String = newRate.ToString
                            alert(Me, "Sale value included", "This item current prise is" + i.Selling_Price.ToString + ". But now it is " + rateText)
                        Else
                            SetRowValue(GridView1, col1rate, i.Selling_Price)
                        End If
                    Catch ex As Exception
                        ' Any failure in the tax-inclusive calculation falls back to the plain
                        ' selling price as the rate.
                        SetRowValue(GridView1, col1rate, i.Selling_Price)
                    End Try

                    SetRowValue(GridView1, colDescription, i.Description)

                    ' The visible IGST column decides the tax layout. Either IGST is filled and
                    ' CGST/SGST are zeroed, or IGST is zeroed and CGST/SGST are filled.
                    If colIGST.Visible Then


                        ' The string "0.00" is converted to a number for the comparison, so a zero
                        ' rate is written as 0.0.
                        If Convert.ToDouble(i.IGST) = "0.00" Then
                            SetRowValue(GridView1, colIGST, 0.0)
                        Else
                            SetRowValue(GridView1, colIGST, i.IGST)
                        End If

                        SetRowValue(GridView1, colCGST, 0)
                        SetRowValue(GridView1, colSGST, 0)

                    Else
                        SetRowValue(GridView1, colIGST, 0)

                        If Convert.ToDouble(i.CGST) = "0.00" Then
                            SetRowValue(GridView1, colCGST, 0.0)
                        Else
                            SetRowValue(GridView1, colCGST, i.CGST)
                        End If


                        If Convert.ToDouble(i.SGST) = "0.00" Then
                            SetRowValue(GridView1, colSGST, 0)
                        Else
                            SetRowValue(GridView1, colSGST, i.SGST)
                        End If

                    End If

                    ' CESS is filled under either tax layout, with zero written as 0.
                    If Convert.ToDouble(i.CESS) = "0.00" Then
                        SetRowValue(GridView1, colCESS, 0)
                    Else
                        SetRowValue(GridView1, colCESS, i.CESS)
                    End If


                    GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                    ' Opens the editor on the third visible column, then on the first, before the
                    ' row is committed.
                    GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                    GridView1.ShowEditor()


                    GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                    GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                    GridView1.ShowEditor()

                    ' Commits the new row so the grid keeps the values just written.
                    GridView1.UpdateCurrentRow()


                    ' Clears the box and refocuses it so the next scan starts empty.
                    TxtBarcode.Text = ""
                    TxtBarcode.Focus()
                Else
                    Msg("BarCode Not Found")
                End If
                End Using
            End If


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun BarCode" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The form only sees keys pressed in child controls if KeyPreview is enabled. The called
    ''' handlers receive Nothing for sender and e.
    ''' </summary>
    Private Sub FrmSaleInvoice_Return_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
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
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice Retrun MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Moves focus to the first visible column of the current row and commits any pending edits on
    ''' it.
    ''' </summary>
    Private Sub FocusFirstColumn()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
