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

    <Fact>
    Public Sub RibbonItemOpensItsScreenWithItsPage()
        ' The main window as the program shows it; the start dialogs are closed unanswered, so Startup_Shown stops before sign-in.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        Dim closedMode = False
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).Where(Function(x) x.Modal).ToList()
                                        closedMode = closedMode OrElse TypeOf f Is Global.JalteNix.SelectMode
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
        main.Show()
        Dim until = Date.Now.AddSeconds(60)
        Do While Date.Now < until AndAlso Not closedMode
            System.Windows.Forms.Application.DoEvents()
        Loop
        closer.Stop()
        UseTestDatabase()
        main.BarButtonItem8.PerformClick()
        Assert.IsType(Of Global.JalteNix.frmBusiness)(main.PanelControl1.Controls(0))
        until = Date.Now.AddSeconds(30)
        Do While Date.Now < until AndAlso (main.RibbonControl1.SelectedPage Is Nothing OrElse main.RibbonControl1.SelectedPage.Name <> "pageforpeoplebusiness")
            System.Windows.Forms.Application.DoEvents()
        Loop
        Assert.Equal("Contact", main.RibbonControl1.SelectedPage?.Text)
        main.Hide()
    End Sub
End Class
