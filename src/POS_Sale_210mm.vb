''' <summary>
''' Receipt without the GST rows on A5 paper, 210 mm wide by 148 mm (print setting 9).
''' </summary>
Public Class POS_Sale_210mm
    Inherits POS_Sale_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
        HideTaxRows()
        SetPaperWidth(827)
        PageHeight = 583
    End Sub
End Class
