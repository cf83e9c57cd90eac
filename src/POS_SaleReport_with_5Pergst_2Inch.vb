''' <summary>
''' GST receipt on a 2-inch roll (print setting 14).
''' </summary>
Public Class POS_SaleReport_with_5Pergst_2Inch
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        SetPaperWidth(200)
    End Sub
End Class
