''' <summary>
''' Holds one sale invoice as plain properties with no logic: identifiers, dates, addresses, tax and
''' payment figures, and the line items.
''' </summary>
Public Class InvoiceSale
    Public Property invoice_id As String
    Public Property invoicedate As Date
    Public Property reference As String
    Public Property due_date As Date
    Public Property business_name As String
    Public Property billing_address As String
    Public Property shipping_address As String
    Public Property company_code As String
    ''' <summary>
    ''' counter_id is a String here but an Integer in the other classes, so it needs converting when
    ''' passed between them.
    ''' </summary>
    Public Property counter_id As String
    Public Property invoice_file As String
    Public Property advance As String
    Public Property eco_ope_gsttin As String
    Public Property eco_ope_merchantid As String
    ''' <summary>
    ''' The figures from total_discount to grand_total are Strings, so callers must parse them
    ''' before arithmetic; nothing here checks their format.
    ''' </summary>
    Public Property total_discount As String
    Public Property total_taxable As String
    Public Property total_tax As String
    Public Property total_igst As String
    Public Property total_sgst As String
    Public Property total_cgst As String
    Public Property total_cess As String
    Public Property grand_total As String
    Public Property gstin As String
    Public Property role As String
    Public Property total_invoice As String
    Public Property group As String
    Public Property month As String
    Public Property year As String
    Public Property overalldiscount As String
    Public Property posoveralldiscount As String
    Public Property posfinalpayment As String
    Public Property roundupvalue As String
    Public Property gstrate As String
    Public Property gstdiscount As String
    Public Property counter_name As String
    Public Property user_id As String
    Public Property sales_id As String
    Public Property isupload As String
    Public Property CashAmount As String
    Public Property ChangeAmount As String
    ''' <summary>
    ''' items is a DataTable whose columns this class does not fix; they depend on the code that
    ''' fills it.
    ''' </summary>
    Public Property items As DataTable
End Class
