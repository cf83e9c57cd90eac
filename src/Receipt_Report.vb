''' <summary>
''' The payment receipt that Receipt prints: every receipt of the data, the caller's FilterString
''' ("id=…") keeps the one to print.
''' </summary>
Partial Public Class Receipt_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
