''' <summary>
''' GST receipt with the tax split, 3-inch roll (print setting 6).
''' </summary>
Public Class POS_SaleReport_with_5Pergst
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
    End Sub
End Class
