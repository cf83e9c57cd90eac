''' <summary>
''' The credit note that the sale-return screens print: the Sale_Retrun_Report layout for one return.
''' </summary>
Public Class Sale_Retrun_ReportNew
    Inherits Sale_Retrun_Report

    Public Sub New(id As Integer)
        MyBase.New(id)
    End Sub
End Class
