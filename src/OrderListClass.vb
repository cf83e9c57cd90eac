''' <summary>
''' Holds one order's customer, numbering, totals, delivery and status details as plain properties,
''' with no methods or checks.
''' </summary>
Public Class OrderListClass
    Public Property billingtype As String
    Public Property billingstatus As Integer
    Public Property cust_id As Integer
    Public Property customer_name As String
    Public Property mobileno As String
    Public Property order_id As Integer
    Public Property clientorderno As Integer
    Public Property companyorderno As Integer
    ''' <summary>
    ''' Nothing here ties grandtotal to subtotal plus taxtotal; each is set on its own.
    ''' </summary>
    Public Property subtotal As Integer
    Public Property taxtotal As Integer
    Public Property grandtotal As Integer
    Public Property dateandtime As Date
    Public Property devliverytype As String
    Public Property scheduleddate As Date
    Public Property shippingaddress As String
    Public Property latlong As String
    Public Property Remark As String
    Public Property orderstatus As String
    Public Property company_id As Integer
    Public Property onlinepayment As Integer
    Public Property field_id As Integer
    Public Property field_agent As String
    ''' <summary>
    ''' zipcode is typed Object, so it may hold a number, a string or Nothing, and readers must
    ''' check its type before use.
    ''' </summary>
    Public Property zipcode As Object
End Class
