''' <summary>
''' Program options kept in the registry: "posatmenuright" shows the POS shortcut at the right of the ribbon.
''' </summary>
Public Class OptionsMenu

    Private Sub OptionsMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckEdit1.Checked = getreg(_ProductName, "posatmenuright") = "True"
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        setreg(_ProductName, "posatmenuright", CheckEdit1.Checked.ToString)
        Startup.BarButtonItem177.Visibility = If(CheckEdit1.Checked, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
