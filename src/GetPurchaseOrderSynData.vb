''' <summary>
''' Holds a purchase order result with a status and message, its header fields, and an Item1 array
''' giving each item's code, current stock and unit.
''' </summary>
Public Class GetPurchaseOrderSynData
    Public Property status As String
    Public Property counter_id As Integer
    Public Property order_id As String
    Public Property supplier_id As Integer
    Public Property purchasedate As String
    Public Property totalinvoice As Integer
    Public Property message As String
    Public Property items As Item1()
End Class

Public Class Item1
    Public Property itemcode As String
    Public Property itemcurrentstock As Integer
    Public Property itemunit As String
End Class
