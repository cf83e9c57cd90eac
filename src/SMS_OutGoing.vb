''' <summary>
''' On load, points the data source at the configured SQL Server database and fills it using query
''' parameter 18.
''' </summary>
Public Class SMS_OutGoing
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SMS_OutGoing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = 18
        ' Fill comes last because it runs the query with the connection and parameter set above.
        SQLExpenses.Fill()
    End Sub

End Class
