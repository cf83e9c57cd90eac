Public Class StartTests

    <Fact>
    Public Sub ConnectionStringSetThroughMySettingsReachesTableAdaptersAndLinq()
        UseTestDatabase()

        Dim states As New Global.JalteNix.DrateNex_OfficeDataSet.StateDataTable()
        Dim adapter As New Global.JalteNix.DrateNex_OfficeDataSetTableAdapters.StateTableAdapter()
        adapter.Fill(states)
        Assert.NotEqual(0, states.Rows.Count)

        Using db As New Global.JalteNix.DataClasses1DataContext()
            Assert.Equal(1, db.Logintables.Count(Function(l) l.UserName = "Admin"))
        End Using
    End Sub
End Class
