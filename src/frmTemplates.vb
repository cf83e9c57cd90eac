''' <summary>
''' The message templates (SMS\*.rtf and EMAIL\*.rtf) with their text; Edit opens the matching
''' template editor.
''' </summary>
Public Class frmTemplates
    ''' <summary>
    ''' Folders are looked up relative to the working directory, and a missing one is skipped. Each
    ''' item is stored as "folder\name" without the extension, so later handlers can rebuild the
    ''' file path and split it.
    ''' </summary>
    Private Sub frmTemplates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each folder In {"SMS", "EMAIL"}
            If IO.Directory.Exists(folder) Then
                For Each f In IO.Directory.GetFiles(folder, "*.rtf")
                    ListBoxControl1.Items.Add(folder & "\" & IO.Path.GetFileNameWithoutExtension(f))
                Next
            End If
        Next
    End Sub

    Private Sub ListBoxControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
        ' The RTF is loaded into a throwaway RichTextBox only to get its plain text. A read or
        ' parse failure shows the exception message instead.
        Using r As New RichTextBox
            Try
                r.Rtf = IO.File.ReadAllText(ListBoxControl1.SelectedItem.ToString & ".rtf")
            Catch ex As Exception
                r.Text = ex.Message
            End Try
            MemoEdit1.Text = r.Text
        End Using
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
        ' parts(0) is the folder and parts(1) the name, e.g. "SMS\Reminder" gives "SMS" and
        ' "Reminder". Any other folder opens the email editor.
        Dim parts = ListBoxControl1.SelectedItem.ToString.Split("\"c)
        FindForm().Close()
        If parts(0) = "SMS" Then
            Child(New SMS_WorkShop(New List(Of String), parts(1)), False)
        Else
            Child(New Email_WorkShop(New List(Of String), parts(1)), False)
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm().Close()
    End Sub
End Class
