''' <summary>
''' Kitchen token for one item group of a bill: only that group's lines, under the group's name.
''' </summary>
Public Class POS_TokenCategoryPrint

    Public Sub New(id As String, CompanyCode As Integer, GroupId As Long)
        InitializeComponent()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = Convert.ToInt32(id)
        SqlDataSource1.Queries(0).Parameters(1).Value = CompanyCode
        ' Item.[Group] holds the group id as text.
        SqlDataSource1.Queries(0).Parameters(2).Value = GroupId.ToString
    End Sub
End Class
