''' <summary>
''' Receipt without the GST rows, the logo and the savings line, 3-inch roll (print setting 11).
''' </summary>
Public Class POS_SaleReport_without_gst3inch
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideRows(XrPictureBox1)
        HideTaxRows()
        HideRows(XrLabel38)
    End Sub
End Class
