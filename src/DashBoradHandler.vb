' Applies an application-wide skin when the form loads, then docks a new DashBoard to fill the
' form.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.UserSkins

Public Class DashBoradHandler
    Private Sub frmHandler_Load(sender As Object, e As EventArgs) Handles Me.Load
        BonusSkins.Register()
        SkinManager.EnableFormSkins()
        UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
        ' The dashboard is added between StartTransition and EndTransition so that the change is
        ' animated.
        TransitionManager1.StartTransition(Me)
        Me.Controls.Add(New DashBoard() With {.Dock = DockStyle.Fill})
        TransitionManager1.EndTransition()
    End Sub

End Class
