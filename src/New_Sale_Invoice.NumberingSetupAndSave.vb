' Builds and saves a sales invoice form whose header row, line-item grid and company counter all
' live in one shared dataset. The constructor fills the lookup tables and either starts a new
' invoice numbered by GETCODE or loads an existing one by EditRecordID. The save routine then
' pushes grid totals into the header and writes the company table, the header and the line items
' in that order. The company counter GETCODE advances reaches the database only through that save,
' and the items are stamped with the header's id only after the header update succeeds.
Imports System.Text

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    ''' <summary>
    ''' Reads the current company row's "New Sale Last", stores that value plus one back into the
    ''' row, and returns the prefix followed by the new number padded to zeroPattern. For example,
    ''' with prefix "INV", a pattern of "0000" and a last value of 41, the format string is
    ''' "{0:0000}" and the result is "INV0042". The incremented counter stays only in the dataset
    ''' until save updates the Company table.
    ''' </summary>
    Public Function GETCODE() As Object
        Dim lastNumber As Integer

        For n = 1 To GlobalModule._InvoiceLength
            zeroPattern.Append("0")
        Next

        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)

        Return GlobalModule._NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", lastNumber + 1)
    End Function
    Dim zeroPattern As New StringBuilder
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' The mode is stored in globamode before the designer components exist, and every branch needs
    ''' Company filled first because GETCODE reads its current row.
    ''' </summary>
    Sub New(Mode As Mode)

        FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MaximizeBox = True

        MaximizeBox = True
        globamode = Mode
        InitializeComponent()

        If Mode = Mode.NewRow Then
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
            ' Only new invoices get a fresh row, pre-filled with the next code and with today's
            ' date as both invoice and due date. Edit mode instead loads the single invoice and
            ' its items, both filtered by EditRecordID and company.
            SaleInvoiceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)
        ElseIf Mode = Mode.EditRow Then
            LayoutControlItem4.Enabled = False
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
            Me.Sale_InvoiceTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Sale_Invoice, EditRecordID, _CompanyCode)
            Me.Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)
        End If

    End Sub
    ''' <summary>
    ''' Returns the first summary item of the column as a Double, so each column passed here needs
    ''' at least one summary defined in the designer.
    ''' </summary>
    Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CDbl(CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
    End Function
    Dim iDeletedDictionary As List(Of DeletedList) = New List(Of DeletedList)()
    ''' <summary>
    ''' Any argument other than exactly "noclose" closes the form after a successful item save.
    ''' </summary>
    Sub save(noclose As String)
        ' Copies each row's current quantity into LastQuantity before saving.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)

        ' Both "Total Invoice" and "Grand Total" take the sum of the total-amount column, and
        ' "Total Tax" is the sum of the IGST, SGST, CGST and CESS totals.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
        Dim MonthArr() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' Month runs 1 to 12, so subtracting one indexes the array. A March date gives 3, index 2,
        ' "March".
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", MonthArr(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)


        ' A failed company save is reported but does not stop the invoice save, so the invoice can
        ' be stored while the number counter is not.
        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
        Try
            Me.Validate()
            SaleInvoiceBindingSource.EndEdit()
            Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' The id is read after the header update so that every line item is linked to the value
        ' the saved header row holds.
        Dim _id = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, _id)
        Next
        Try
            Me.Validate()
            SaleInvoiceItemListBindingSource.EndEdit()
            Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' The two layout items are shown only while the selected value equals "TSC" and are hidden
        ' for any other value.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Styles the computed columns in grey with a header image and builds each caption from the
        ' field name with underscores turned into dots, so "CGSTAmt_" becomes "CGSTAmt.".
        For Each col In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next
        AddHandler GridControl1.Leave, Sub()
                                           yw()
                                       End Sub
        ' The item lookup hides the key field, shows the descriptive fields and groups rows by
        ' Type, with every group expanded.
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
    End Sub


    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub yw()
        ' Reassigning the focused row and moving focus to the first visible column takes the
        ' active cell out of edit mode, and UpdateCurrentRow then posts the row to the data
        ' source.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
