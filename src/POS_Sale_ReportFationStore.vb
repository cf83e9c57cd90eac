''' <summary>
''' Store GST receipt without the logo and the cash lines, 3-inch roll (print setting 13).
''' </summary>
Public Class POS_Sale_ReportFationStore
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideCashRows()
        HideRows(XrPictureBox1)
    End Sub
End Class
