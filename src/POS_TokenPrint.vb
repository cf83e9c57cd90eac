''' <summary>
''' Kitchen token for a whole bill: the bill number and every line with its quantity.
''' </summary>
Public Class POS_TokenPrint

    Public Sub New(id As String)
        InitializeComponent()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = Convert.ToInt32(id)
    End Sub
End Class
