Imports System.Security.Cryptography
Public Class RechargeClass
    ''' <summary>
    ''' Response shape with a status, a message and its rows carried as a DataTable.
    ''' </summary>
    Class Rootobject
        Public Property Status As String
        Public Property Message As String
        Public Property Data As DataTable
    End Class
    ''' <summary>
    ''' Every member is a string, including Qty, so a caller must parse it before doing arithmetic
    ''' with it.
    ''' </summary>
    Class Vars
        Public Property Id As String
        Public Property ItemName As String
        Public Property Qty As String

    End Class
    ''' <summary>
    ''' Balance is a Single, unlike the string-typed fields in the other classes here.
    ''' </summary>
    Class GetData
        Public Property Type As String
        Public Property UserName As String
        Public Property Balance As Single
    End Class
    ''' <summary>
    ''' Response shape whose Items array groups SubItems under one mainItem label each.
    ''' </summary>
    Class class11
        Public Property Status As String
        Public Property Message As String
        Public Property Items As MainItems()
    End Class

    Class MainItems
        Public Property mainItem As String
        Public Property subItems As SubItems()
    End Class

    ''' <summary>
    ''' Tax rates, prices and the discount are all held as strings, so they must be parsed before
    ''' use in calculations.
    ''' </summary>
    Class SubItems
        Public Property id As String
        Public Property ItemName As String
        Public Property Type As String
        Public Property HSNSAC As String
        Public Property HSNSACDetail As String
        Public Property IGST As String
        Public Property SGST As String
        Public Property CGST As String
        Public Property CESS As String
        Public Property Barcode As String
        Public Property Cost As String
        Public Property SellingPrice As String
        Public Property PurchasePrice As String
        Public Property Discount As String
        Public Property SellIncludeTax As String
    End Class

End Class
