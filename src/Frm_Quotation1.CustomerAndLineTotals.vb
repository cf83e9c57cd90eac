' Builds and edits a quotation. On load it styles the computed tax and total columns and sets up
' the item search lookup. In ChangeAttenstion mode it also copies header fields and item lines
' from the sale invoice whose id is EditRecordID. Picking a customer reads Role, GST Tin and State
' from the lookup row, then switches between IGST and CGST/SGST columns. It stores the state in
' RibbonControl1.ApplicationDocumentCaption, which LeaveOrEditvalueEvent compares with
' _CompanyState to split each line's tax. Line totals are recomputed on row leave and
' focused-column change, so several handlers shift focus across the first two visible columns to
' force that recomputation before acting.
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Computed columns are greyed and given a header image. Each caption is its field name
        ' with underscores turned into dots, so a field name ending in an underscore shows a
        ' trailing dot.
        For Each col As GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader

            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next


        ' Leaving the grid runs yo, which commits the half-edited line.
        AddHandler GridControl1.Leave, AddressOf yo

        ' Item is added but hidden, so its value stays reachable through the popup view without
        ' being shown.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True


        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

        If globamode = Mode.ChangeAttenstion Then
            Dim db As New DataClasses1DataContext
            ' The quotation is seeded from an existing sale invoice. Both dates are reset to now
            ' instead of copied.
            Dim sourceInvoice = (From i In db.Sale_Invoices Where i.id = GlobalModule.EditRecordID Order By i.id Descending Select i).FirstOrDefault
            If sourceInvoice IsNot Nothing Then
                DateEdit1.DateTime = Now
                DateEdit2.DateTime = Now
                ' The invoice keeps the business id as text, so Val turns it into a number. The
                ' match is limited to the current company code.
                Dim business = (From i In db.linqBusinesses Where i.id = Val(sourceInvoice.Business_Name) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

                If business IsNot Nothing Then
                    TextEdit2.Text = business.Business_Name
                End If
                ReferenceTextEdit.Text = sourceInvoice.Reference
                AdvanceTextEdit.EditValue = sourceInvoice.Advance
                TextEdit6.Text = sourceInvoice.Eco__Merchant_Id
                TextEdit5.Text = sourceInvoice.Eco__Ope__GSTTin
                TextEdit4.Text = sourceInvoice.Shipping_Address
                TextEdit3.Text = sourceInvoice.Billing_Address
                ' Loads that invoice's item lines into the grid's data set for this company.
                Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the data source row for the lookup's current key and returns the named column. Any
    ''' failure (no selection, wrong control type, missing column, unconvertible value) yields "",
    ''' which callers treat as "not available".
    ''' </summary>
    Function LookUpColumn(sender As Object, Field As String) As String
        Try
            Dim look As LookUpEdit = DirectCast(sender, LookUpEdit)
            Return CType(look.Properties.GetDataSourceRowByKeyValue(look.EditValue), DataRowView).Item(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Each button's Tag holds the text it will show, and the button is enabled only when that text
    ''' is non-empty.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        If Not BarButtonItem3.Tag = "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If Not BarButtonItem2.Tag = "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If
        ' Same state as the company means CGST/SGST apply; otherwise IGST applies. The alert fires
        ' only once a customer name is present.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True

            colCGST.Visible = True
            colCGSTAmt_.Visible = True

            If Not TextEdit2.Text = "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False

            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If Not TextEdit2.Text = "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' Copies the customer's GST Tin and Role into the current quotation row.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Role", LookUpColumn(sender, "Role"))
        ' The caption carries the customer state that LeaveOrEditvalueEvent compares against
        ' _CompanyState. It is cleared when no customer is named.
        If Not TextEdit2.Text = "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' The add/delete line buttons work only while a customer is selected.
        If Not TextEdit2.Text = "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus to column 1 and back to 0 fires FocusedColumnChanged, so the current line's
        ' totals are recomputed before validation. This needs at least two visible columns.
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate Then
            WaitStart()
            If globamode = Mode.NewRow Then
                Dim db As New DataClasses1DataContext
                ' The quotation with the highest id for this company is taken as the latest one.
                Dim lastQuotation = (From i In db.Quotations Where i.Company_Code = _CompanyCode Select i Order By i.id Descending).FirstOrDefault
                zeroPattern.Clear()
                ' Builds a zero mask of _InvoiceLength digits, for example 4 gives "0000".
                For b As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next
                If lastQuotation IsNot Nothing Then
                    Dim Inv_last = lastQuotation.Quotation_ID
                    ' Strips the prefix from the last ID. With prefix "QT" and last ID "QT0007",
                    ' the remainder is "0007". Adding 1 converts it numerically to 8, which is
                    ' formatted as "0008", giving "QT0008". With no earlier quotation, no ID is
                    ' set here.
                    Invoice_ID = Inv_last.Substring(_QTPrefix.Length)
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", Invoice_ID.ToString + 1)
                    SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", _QTPrefix + String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID.ToString + 1))
                End If
            End If
            save("")
            WaitStop()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Same focus shuffle as the save button, so the current line is recomputed before the
        ' message shows the customer's Role held in Tag.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    ''' <summary>
    ''' Shows the customer's GST Tin from Tag after forcing the same recomputation of the current
    ''' line.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
    ''' <summary>
    ''' Recomputes the focused line. For example, rate 100, quantity 3 and per-unit discount 5 give
    ''' a total discount of 15 and a taxable value of 285. At 9% CGST and 9% SGST each comes to
    ''' 25.65, IGST is 0, and with no CESS the total is 336.3.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))


        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' The caption set when the customer was picked decides whether CGST/SGST or IGST is
        ' charged. The unused pair is zeroed so a line keeps no stale tax after the customer
        ' changes.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)
        Val(GetRowValue(GridView1, colTaxableValues))
        Val(GetRowValue(GridView1, colTotalDiscount))
        ' Val turns each tax cell into a number before summing, and the total adds the taxable
        ' value.
        Dim taxTotal As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + taxTotal)
    End Sub
    ''' <summary>
    ''' Totals are recomputed and the row committed before focus moves away, so the stored row holds
    ''' the final amounts.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    ''' <summary>
    ''' Recomputes on every column move, so a value typed in one cell updates the totals as soon as
    ''' the user tabs on.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub


    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The "new" tag adds and opens a blank line. Any other button deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim rowInvoiceID As Integer
            ' An empty invoice code is treated as 0, meaning the line was never saved.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
                rowInvoiceID = 0
            Else
                rowInvoiceID = CInt(GridView1.GetFocusedRowCellValue(colInvoiceCode))
            End If
            Dim tmpDelete = New DeletedList()

            ' Non-numeric item or quantity cells are recorded as 0.
            tmpDelete.ItemID = If(IsNumeric(GridView1.GetFocusedRowCellValue(colItem)), CInt(GridView1.GetFocusedRowCellValue(colItem)), 0)
            tmpDelete.ItemQuantity = If(IsNumeric(GridView1.GetFocusedRowCellValue(colQuantity)), CInt(GridView1.GetFocusedRowCellValue(colQuantity)), 0)
            tmpDelete.QuotationID = rowInvoiceID
            ' An Integer equal to Nothing is 0, so only lines with a saved parent code go into
            ' iDeletedDictionary. Unsaved lines are simply removed from the grid.
            If Not tmpDelete.QuotationID = Nothing Then
                iDeletedDictionary.Add(tmpDelete)
            End If
            GridView1.DeleteSelectedRows()

        End If
    End Sub

    ''' <summary>
    ''' s is late-bound, and its popup view is read at the focused row for the named field.
    ''' </summary>
    Public Function GetFromSearchLookup(s As Object, col As String) As Object
        Dim gridView As GridView = DirectCast(s.Properties.View, GridView)
        Return gridView.GetRowCellValue(gridView.FocusedRowHandle, col)
    End Function


    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub yo()
        ' Re-selecting the first column fires FocusedColumnChanged when focus was elsewhere, so
        ' totals are recomputed before UpdateCurrentRow commits the line.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
