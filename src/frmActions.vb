''' <summary>
''' Shown after a return file is written: opens the file or its folder.
''' </summary>
Public Class frmActions
    Dim FilePath As String

    Sub New(ByVal path As String)
        InitializeComponent()
        FilePath = path
        LabelControl1.Text = "Saved to " & path
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If IO.File.Exists(FilePath) Then Process.Start(FilePath)
        Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If FilePath <> "" Then Process.Start(IO.Path.GetDirectoryName(IO.Path.GetFullPath(FilePath)))
        Close()
    End Sub
End Class
