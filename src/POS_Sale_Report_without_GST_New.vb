''' <summary>
''' Receipt without the GST rows and the savings line, 3-inch roll (print setting 4).
''' </summary>
Public Class POS_Sale_Report_without_GST_New
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        HideRows(XrLabel38)
    End Sub
End Class
