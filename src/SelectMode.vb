''' <summary>
''' Offers a choice of sign-in paths: two buttons set ManagementState to "P" or "A", another leaves
''' it unchanged, and each then shows Sign_in in a flyout message box. A Yes result closes this
''' form, while any other result, or the exit button, ends the application.
''' </summary>
Public Class SelectMode

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ManagementState = "P"
        Dim flyDia As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me, New Sign_in())

        flyDia.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox

        ' Any result other than Yes, including a cancel, exits the whole application rather than
        ' returning to this choice.
        If flyDia.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        Else
            Application.Exit()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' ManagementState is not set here, so it keeps whatever value it held before this click.
        Dim flyDia As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me, New Sign_in())

        flyDia.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox

        If flyDia.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        Else
            Application.Exit()
        End If
    End Sub

    Private Sub SelectMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Select One"
        ' With the close box hidden, the form's buttons are the only way to leave it.
        Me.CloseBox = False
        Me.MinimizeBox = False
        Me.MaximizeBox = False

        SimpleButton1.Focus()
        SimpleButton1.Select()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Application.Exit()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ManagementState = "A"
        Dim flyDia As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me, New Sign_in())

        flyDia.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox

        If flyDia.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        Else
            Application.Exit()
        End If
    End Sub
End Class
