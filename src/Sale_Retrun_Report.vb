Partial Public Class Sale_Retrun_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(id As Integer)
        MyBase.New()
        InitializeComponent()
        ' The first query is the return itself; its parameter picks the one to print.
        SqlDataSource1.Queries(0).Parameters(0).Value = id
    End Sub
End Class
