''' <summary>
''' Declares a class with no members, fields or handlers here.
''' </summary>
Public Class frmMap

End Class
