''' <summary>
''' GST receipt on 210 mm wide paper (print setting 9).
''' </summary>
Public Class POS_Sale_210mm
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        SetPaperWidth(827)
    End Sub
End Class
