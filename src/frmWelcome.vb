''' <summary>
''' First-start greeting; once closed it stores "welcome" = "ok" so Startup skips it from then on.
''' </summary>
Public Class frmWelcome

    Private Sub frmWelcome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = "Welcome to " & _ProductName
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub frmWelcome_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        setreg(_ProductName, "welcome", "ok")
    End Sub
End Class
