' Saves a sale invoice and prepares the form on load, and reacts when the customer changes. save
' copies grid quantities into the last-quantity column and writes totals and session values into
' the current invoice row through the binding source. It then updates the Company and Sale_Invoice
' tables, reads back the invoice id, and inserts each grid row as a Sale_Invoice_Item_List record
' through a LINQ to SQL data context. The Load handler styles the computed columns and builds the
' item lookup columns; in ChangeAttenstion mode it also fills the header from a quotation matched
' by EditRecordID. The customer editor's change handler reads fields from the selected lookup row
' to toggle buttons, choose tax columns and show the ledger balance.
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Only the exact string "noclose" keeps the form open after a successful save. Any other
    ''' value, including Nothing, closes it.
    ''' </summary>
    Sub save(ByVal noclose As String)
        'First quantity change 
        For i As Integer = 0 To GridView1.DataRowCount - 1
            ' Copies the current quantity into LastQuantity so that each stored item row records
            ' the quantity as it was at save time.
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
        ' Total Invoice and Grand Total are both set from the same colTotalAmt_ column total.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax adds the four tax amount totals. For example, IGST 0 + SGST 9 + CGST 9 + CESS
        ' 1 gives 19.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
        Dim monthNames() As String = New String() {"January", "February", "March",
           "April", "May", "June", "july", "August", "September",
           "October", "November", "December"}
        ' Month is 1 to 12, so one is subtracted to index the zero-based array. For example, a
        ' date in March (3) gives monthNames(2).
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", monthNames(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)

        ' A failure while updating Company is reported, but the save goes on. A failure on the
        ' invoice header below stops the save.
        Try
            Validate()
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
            DrateNex_OfficeDataSet.Company.AcceptChanges()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        Try
            Validate()
            SaleInvoiceBindingSource.EndEdit()
            Sale_InvoiceTableAdapter.Update(DrateNex_OfficeDataSet.Sale_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
            ' Leaving here means no item rows are written unless the invoice header was saved.
            Exit Sub
        End Try
        ' The id is read after the header update, so the item rows get whatever id the current row
        ' holds at that point.
        Dim invoiceId = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

        For i As Integer = 0 To GridView1.DataRowCount - 1
            ' Stamps the invoice id into every grid row's invoice code column before the rows are
            ' copied out.
            GridView1.SetRowCellValue(i, colInvoiceCode, invoiceId)
        Next
        Try
            Validate() ' It's for adding row with current value
            ' Each row is inserted and submitted on its own. If one row fails, the rows before it
            ' stay stored, the rest are skipped and the form does not close.
            Dim db As New DataClasses1DataContext()
            For i As Integer = 0 To GridView1.DataRowCount - 1
                Dim itemRow As New Sale_Invoice_Item_List
                itemRow.Item = CStr(GridView1.GetRowCellValue(i, colItem))
                itemRow.Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                itemRow.Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                itemRow.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))
                itemRow.Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                itemRow._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate))
                itemRow._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount))
                itemRow.Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount))
                itemRow.Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues))
                itemRow.CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST))
                itemRow.CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_))
                itemRow.SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST))
                itemRow.SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_))
                itemRow.IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST))
                itemRow.IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_))
                itemRow.CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS))
                itemRow.CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_))
                itemRow.Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_))
                itemRow.Invoice_Code = Convert.ToInt32(invoiceId)
                itemRow.Company_Code = _CompanyCode
                itemRow.Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))
                ' Salesman_ID is assigned only when the cell holds a value. An empty cell leaves
                ' the entity's default in place.
                If Not IsDBNull(GridView1.GetRowCellValue(i, ColSalesman_ID)) Then itemRow.Salesman_ID = Convert.ToInt32(GridView1.GetRowCellValue(i, ColSalesman_ID))
                db.Sale_Invoice_Item_Lists.InsertOnSubmit(itemRow)
                db.SubmitChanges()

            Next
            If Not noclose = "noclose" Then
                Me.Close()
            End If

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub


    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Computed columns are greyed and given a header image. Each caption comes from the field
        ' name with underscores turned into dots, so a field named CGST_Amt_ would show as
        ' CGST.Amt.
        For Each col As GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_,
                                       colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next
        'I used below column item for binding.it's important
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        ' These visible lookup columns are what the user searches and picks items from.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        CType(RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax"), DevExpress.XtraGrid.Columns.GridColumn).Caption = "Include Tax"
        ' Groups the item list by Type, and AutoExpandAllGroups keeps each group open so the items
        ' show without expanding.
        CType(RepositoryItemSearchLookUpEdit1.View.Columns("Type"), DevExpress.XtraGrid.Columns.GridColumn).GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
        ' In ChangeAttenstion mode the form is prefilled from the quotation whose id is
        ' EditRecordID. If no quotation matches, nothing is prefilled.
        If globamode = Mode.ChangeAttenstion Then
            Dim db As New DataClasses1DataContext
            Dim sourceQuotation = (From i In db.Quotations Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault
            If sourceQuotation IsNot Nothing Then
                ' Both dates are set to the current time, not to the quotation's dates.
                DateEdit1.DateTime = Now
                DateEdit2.DateTime = Now
                ' The quotation keeps the business id as text in Business_Name. Val converts it so
                ' it can be matched against the business id within the current company.
                Dim business = (From i In db.linqBusinesses Where CDbl(i.id) = Val(sourceQuotation.Business_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name

                End If

                ReferenceTextEdit.Text = sourceQuotation.Reference
                AdvanceTextEdit.EditValue = sourceQuotation.Advance
                TextEdit6.Text = sourceQuotation.Eco__Merchant_Id
                TextEdit5.Text = sourceQuotation.Eco__Ope__GSTTin
                TextEdit4.Text = sourceQuotation.Shipping_Address
                TextEdit3.Text = sourceQuotation.Billing_Address

                ' Loads the quotation's item lines for this company and record into
                ' Quotation_List.
                Me.Quotation_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Quotation_List, _CompanyCode, EditRecordID)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Finds the data source row whose key equals the editor's EditValue and returns the named
    ''' field as text. Any failure returns "", such as a sender that is not a LookUpEdit, no
    ''' matching row, or a DBNull field that CStr cannot convert.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim edit As LookUpEdit = CType(sender, LookUpEdit)
            Return CStr(CType(edit.Properties.GetDataSourceRowByKeyValue(edit.EditValue), DataRowView)(Field))
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Runs whenever the customer changes. It refreshes buttons, tax columns, invoice fields,
    ''' caption, balance and the button panel from the selected customer's lookup row.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The button is enabled only when the customer has a Role, and its Tag carries that value.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If
        ' When the customer's State equals the company's state, SGST and CGST columns are shown
        ' and IGST is hidden; otherwise the reverse. The alert appears only when a customer is
        ' chosen.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If

        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' Copies the customer's GST Tin and Role into the invoice row so they are saved with the
        ' header.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))

        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""

        End If
        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext
            ' Takes the customer's ledger entry with the highest id for this company and shows its
            ' Closing_Balance. With no entry, the label shows 0.00.
            Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If lastEntry Is Nothing Then

                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)
            End If
        End If
        ' The button panel is enabled only while a customer is chosen. The grid rows are selected
        ' in both cases.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True

        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False

        End If
    End Sub

End Class
