' Prepares the sales-return form by loading company, item, business and sale-invoice data for the
' current company code, then adding a new return row stamped with the next credit-note number from
' the company's CN_Last counter.
Imports DevExpress.XtraReports.UI
Imports JalteNix.GlobalModule

Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New(Mode As Mode)
        MyBase.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MyBase.MaximizeBox = True

        MyBase.MaximizeBox = True
        iDeletedDictionary = New List(Of DeletedList)
        globamode = Mode

        InitializeComponent()

        ' The company data must be loaded before GETCODE runs, because GETCODE reads CN_Last
        ' through CompanyBindingSource.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.Sale_InvoiceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice, _CompanyCode)
        Sale_Invoice_ReturnBindingSource.AddNew()
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "CreditNoteNo", GETCODE())

    End Sub

    Function GETCODE()

        ' If CN_Last is 41, it is advanced to 42 and the code becomes _NewCN_Prefix followed by
        ' 42.
        Dim lastNumber As Integer = CInt(Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "CN_Last")))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "CN_Last", lastNumber + 1)
        GETCODE = _NewCN_Prefix + CStr(lastNumber + 1)
    End Function
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        ' Only the column's first summary item is read.
        Return DirectCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
End Class
