''' <summary>
''' GST receipt without the savings line, 3-inch roll (print setting 5).
''' </summary>
Public Class POS_Sale_Report_withoutSaving_gst1
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideRows(XrLabel38)
    End Sub
End Class
