''' <summary>
''' Receipt without the GST rows and the cash lines, 3-inch roll (print setting 10).
''' </summary>
Public Class POS_SaleReport_without_gstNew
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        HideCashRows()
    End Sub
End Class
