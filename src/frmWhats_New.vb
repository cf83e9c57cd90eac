''' <summary>
''' Shown once per version; once closed it stores the running version under "whatsnew".
''' </summary>
Public Class frmWhats_New

    Private Sub frmWhats_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl2.Text = "You are now running version " & _verson & " (build " & _Build & ")."
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub frmWhats_New_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        setreg(_ProductName, "whatsnew", _verson)
    End Sub
End Class
