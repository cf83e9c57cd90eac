''' <summary>
''' The delivery challan that DeliveryChallan prints from Report\DeliveryChallan_Report.repx (this layout),
''' filtered to one challan with FilterString "id=…".
''' </summary>
Partial Public Class DeliveryChallan_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
