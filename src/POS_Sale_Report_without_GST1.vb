''' <summary>
''' Receipt without the GST rows, 2-inch roll (print setting 3).
''' </summary>
Public Class POS_Sale_Report_without_GST1
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        SetPaperWidth(200)
    End Sub
End Class
