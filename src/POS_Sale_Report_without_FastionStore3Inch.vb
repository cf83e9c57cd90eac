''' <summary>
''' Store receipt without the GST rows, with the savings line, 3-inch roll (print setting 12).
''' </summary>
Public Class POS_Sale_Report_without_FastionStore3Inch
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        HideCashRows()
        HideRows(XrPictureBox1)
    End Sub
End Class
