' Swaps the startup panel's contents for a docked StartupChild under a transition, then opens
' company selection through GlobalModule, and defines three role-mode values.
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub ShowStartupChild()
        ' Invoke runs this on the UI thread and waits for it, so the panel swap finishes before
        ' Select_Company opens.
        Me.Invoke(Sub()
                      TransitionManager1.StartTransition(PanelControl1)
                      ClearAndDispose(PanelControl1)
                      Dim child As New StartupChild() With {.Dock = DockStyle.Fill}
                      PanelControl1.Controls.Add(child)
                      GlobalModule.StopAnimation()
                  End Sub)
        GlobalModule.Child(New Select_Company(), False)
    End Sub

    Enum RolemodeDB
        OnlyForLocalPC = 0
        OnlyForMasterPC = 1
        OnlyForMyPC = 2
    End Enum

End Class
