''' <summary>
''' Answer of the cloud shop's viewcompanyitems call: the company's items.
''' </summary>
Public Class ItemUpdate
    Public Property Items As Item()
End Class
