''' <summary>
''' Sales Item Wise of the current company between two dates, printed from Sales_ItemWise_Report.
''' </summary>
Public Class XtraReport2

    Public Sub New(ByVal CompanyCode As Integer, ByVal FromDate As Date, ByVal ToDate As Date)
        InitializeComponent()
        ' The query is the one the report screen shows, kept in that screen's resources.
        CType(SqlDataSource1.Queries(0), DevExpress.DataAccess.Sql.CustomSqlQuery).Sql = New System.ComponentModel.ComponentResourceManager(GetType(Sales_ItemWise_Report)).GetString("CustomSqlQuery2.Sql")
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = FromDate
        SqlDataSource1.Queries(0).Parameters(2).Value = ToDate
        XrLabel2.Text = _CompayName & "   " & FromDate.ToString("dd MMM yyyy") & " - " & ToDate.ToString("dd MMM yyyy")
    End Sub
End Class
