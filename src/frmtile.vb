''' <summary>
''' Home tiles in the main window's panel; each tile runs the ribbon command it is named after.
''' </summary>
Public Class frmtile

    Private Sub frmtile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SimpleButton1.Tag = Startup.BarButtonItem133
        SimpleButton2.Tag = Startup.BarButtonItem16
        SimpleButton3.Tag = Startup.BarButtonItem39
        SimpleButton4.Tag = Startup.BarButtonItem109
        SimpleButton5.Tag = Startup.BarButtonItem100
        SimpleButton6.Tag = Startup.BarButtonItem8
        SimpleButton7.Tag = Startup.BarButtonItem101
        SimpleButton8.Tag = Startup.BarButtonItem60
    End Sub

    Private Sub Tile_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click, SimpleButton2.Click, SimpleButton3.Click, SimpleButton4.Click, SimpleButton5.Click, SimpleButton6.Click, SimpleButton7.Click, SimpleButton8.Click
        CType(CType(sender, Control).Tag, DevExpress.XtraBars.BarItem).PerformClick()
    End Sub
End Class
