''' <summary>
''' Reacts to presses in a DevExpress backstage menu by matching the pressed item's caption: Backup,
''' Account and Info each put a new page in their own client panel, Options closes the menu and
''' hands a new OptionsMenu to Child, Exit ends the application and Help calls the manual dialog.
''' </summary>
Public Class BackStage_View
    Dim firsttime As Boolean = False
    Private Sub BackstageViewControl1_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.ItemClick

    End Sub

    Private Sub BackstageViewTabItem2_SelectedChanged(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewTabItem2.SelectedChanged


    End Sub


    Private Sub BackstageViewControl1_ItemPressed(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.ItemPressed
        ' Matching uses the exact caption text, so changing an item's caption in the designer
        ' stops its branch from running.
        Select Case e.Item.Caption
            Case "Options"
                Me.BackstageViewControl1.Close()
                Child(New OptionsMenu, False)
            Case "Backup"

                ' StartTransition captures the panel before its contents change, and EndTransition
                ' animates to the new page, so all clearing and adding must happen between the two
                ' calls.
                TransitionManager1.StartTransition(BackstageViewClientControl2)
                ' Each branch passes all three panels to ClearAndDispose, whichever page was
                ' chosen, before adding its own page.
                ClearAndDispose(BackstageViewClientControl2)
                ClearAndDispose(BackstageViewClientControl4)
                ClearAndDispose(BackstageViewClientControl1)
                BackstageViewClientControl2.Controls.Add(New Backup With {.Top = 0, .Left = 0})
                TransitionManager1.EndTransition()
            Case "Account"


                TransitionManager1.StartTransition(BackstageViewClientControl4)
                ClearAndDispose(BackstageViewClientControl2)
                ClearAndDispose(BackstageViewClientControl4)
                ClearAndDispose(BackstageViewClientControl1)
                BackstageViewClientControl4.Controls.Add(New Acount With {.Top = 0, .Left = 0})
                TransitionManager1.EndTransition()
            Case "Info"


                TransitionManager1.StartTransition(BackstageViewClientControl1)
                ClearAndDispose(BackstageViewClientControl2)
                ClearAndDispose(BackstageViewClientControl4)
                ClearAndDispose(BackstageViewClientControl1)
                BackstageViewClientControl1.Controls.Add(New Info With {.Top = 0, .Left = 0})
                TransitionManager1.EndTransition()

            Case "Exit"
                Application.Exit()

            Case "Help"
                GlobalModule.HelpDialoge("Manual", "Help")
        End Select
    End Sub

    Private Sub BackstageViewControl1_Shown(sender As Object, e As EventArgs) Handles BackstageViewControl1.Shown

    End Sub
End Class
