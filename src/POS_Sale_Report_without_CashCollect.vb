''' <summary>
''' GST receipt without the cash tendered and change lines, 3-inch roll (print setting 8).
''' </summary>
Public Class POS_Sale_Report_without_CashCollect
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideCashRows()
    End Sub
End Class
