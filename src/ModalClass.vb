''' <summary>
''' Plain data holders for company, item, stock-upload, purchase-order and order records, made only
''' of public auto-properties with no logic, validation or defaults beyond the language's own.
''' Identifiers are typed inconsistently across classes: company_id is an Integer on Company1 and
''' OrderStatus but a String on UploadStock and UploadPurchaseOrder, so moving a value between them
''' needs a conversion. The two upload classes carry their line rows in a DataTable rather than a
''' typed list.
''' </summary>
Public Class Company1

    Public Property company_id As Integer

    Public Property companyname As String

    Public Property contactperson As String

    Public Property mobileno As String

    Public Property website As String

    Public Property email As String

    Public Property PASSWORD As String

    Public Property login_id As Integer

    ''' <summary>
    ''' The four keys typed Object accept any value, unlike the String-typed fos keys, so callers
    ''' must cast before using them as text.
    ''' </summary>
    Public Property server_key As Object

    Public Property web_key As Object

    Public Property fosserver_key As String

    Public Property fosweb_key As String

    Public Property supplier_server_key As Object

    Public Property supplier_web_key As Object

End Class

Public Class ItemList
    Public Property itemcode As String
    ''' <summary>
    ''' Stock is held as a String here, while Item.stock is an Integer, so copying between them
    ''' needs parsing.
    ''' </summary>
    Public Property itemcurrentstock As String
    Public Property itemunit As String
End Class

Public Class UploadStock

    Public Property counter_id As String
    Public Property company_id As String
    Public Property company_name As String
    ''' <summary>
    ''' The rows' column layout is not fixed by this class; it is whatever the DataTable assigned
    ''' here contains.
    ''' </summary>
    Public Property items As DataTable
End Class
Public Class ReponseStock
    Public Property Status As String
    Public Property message As String
End Class
Public Class UploadPurchaseOrder
    Public Property counter_id As String
    Public Property company_id As String
    Public Property supplier_id As String
    Public Property purchasedate As Date
    ''' <summary>
    ''' The total is a String while purchasedate is a Date, so no numeric check happens on
    ''' assignment.
    ''' </summary>
    Public Property totalinvoice As String
    Public Property order_id As String
    Public Property items As DataTable
End Class
Public Class Item
    Public Property item_id As Integer

    Public Property itemname As String

    Public Property gujaratiname As String

    Public Property type As String

    Public Property hsh_sac As Object

    Public Property hsh_sac_detail As Object

    ''' <summary>
    ''' Tax rates are typed Object, so a missing rate can be Nothing, and arithmetic on them needs
    ''' an explicit conversion.
    ''' </summary>
    Public Property igst As Object

    Public Property sgst As Object

    Public Property cgst As Object

    Public Property cess As Object

    Public Property itemcode As String

    ''' <summary>
    ''' Prices are Integers, so fractional amounts are truncated or rounded on assignment.
    ''' </summary>
    Public Property itemprice As Integer

    Public Property mrp As Integer

    Public Property purchase_rate As Integer

    Public Property baseunit As String

    Public Property discount As Integer

    Public Property itemdescription As String

    Public Property expiredate As Object

    Public Property category_id As Integer

    Public Property categoryname As String

    Public Property salesincludetax As Integer

    Public Property purchaseincludetax As Integer

    Public Property status As Integer

    Public Property itemimage As String

    Public Property rateeditable As Integer

    Public Property askweight As Integer

    Public Property addinventory As Integer

    Public Property stock As Integer

End Class

Public Class OrderStatus
    Public Property status_id As Integer
    Public Property orderstatus As String
    Public Property dateandtime As Date
    Public Property company_id As Integer

End Class

Public Class OrderListDetail
    Public Property itemname As String


    Public Property itemimage As String
    ''' <summary>
    ''' baseqty is text, while itemquantity below is an Integer.
    ''' </summary>
    Public Property baseqty As String


    Public Property orderdetail_id As Integer
    Public Property order_id As Integer
    Public Property item_id As Integer
    Public Property itemcode As String
    Public Property itemprice As Integer
    Public Property itemtax As Integer
    Public Property itemquantity As Integer
    Public Property taxtotal As Integer
    Public Property itemtotal As Integer
    Public Property total As Integer
    Public Property itemunit As String
    Public Property dateandtime As Date
End Class
