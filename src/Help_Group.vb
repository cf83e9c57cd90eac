''' <summary>
''' A help page (GlobalModule.HelpDialoge): the title above the document Help\&lt;file&gt;.rtf beside the
''' program, or a line saying that the document is missing.
''' </summary>
Public Class Help_Group

    Public Sub New(ByVal title As String, ByVal file As String)
        InitializeComponent()
        LabelControl1.Text = title
        Dim path = IO.Path.Combine(Application.StartupPath, "Help", file & ".rtf")
        If IO.File.Exists(path) Then
            RichTextBox1.LoadFile(path)
        Else
            RichTextBox1.Text = "The help document " & path & " is not installed."
        End If
    End Sub
End Class
