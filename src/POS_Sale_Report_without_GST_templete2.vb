''' <summary>
''' Receipt without the GST rows and without the logo, 3-inch roll (print setting 2).
''' </summary>
Public Class POS_Sale_Report_without_GST_templete2
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideRows(XrPictureBox1)
        HideTaxRows()
    End Sub
End Class
