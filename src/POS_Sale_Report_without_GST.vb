''' <summary>
''' Receipt without the GST rows, 3-inch roll (print setting 0).
''' </summary>
Public Class POS_Sale_Report_without_GST
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
    End Sub
End Class
