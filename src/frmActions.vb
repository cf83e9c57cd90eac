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
        If IO.File.Exists(FilePath) Then Start(FilePath)
        Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If FilePath <> "" Then Start(IO.Path.GetDirectoryName(IO.Path.GetFullPath(FilePath)))
        Close()
    End Sub

    ''' <summary>
    ''' Opens the path with the shell's program for it; where there is none, the failure is logged.
    ''' </summary>
    Private Sub Start(path As String)
        Try
            Process.Start(path)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "ACTIONS OPEN " & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
