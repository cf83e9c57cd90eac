''' <summary>
''' Receipt without the GST rows and the savings line, 2-inch roll (print setting 15).
''' </summary>
Public Class POS_Sale_Report_without_GST_New2
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        HideRows(XrLabel38)
        SetPaperWidth(200)
    End Sub
End Class
