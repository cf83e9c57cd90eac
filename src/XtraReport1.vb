''' <summary>
''' Printed voucher of a customer payment taken at the counter (PosReceipt), found by its receipt
''' number within the current company.
''' </summary>
Public Class XtraReport1

    Public Sub New(ReceiptNumber As String)
        InitializeComponent()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = ReceiptNumber
        SqlDataSource1.Queries(0).Parameters(1).Value = _CompanyCode
    End Sub
End Class
