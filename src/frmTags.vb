Public Class frmTags
    Private Sub frmTags_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)
        ' Loads only the Tag rows for the current _CompanyCode into the dataset that the grid
        ' shows.
        TagTableAdapter.Fill(DrateNex_OfficeDataSet.Tag, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Deleted rows leave the grid but reach the database only when the save handler runs
        ' Update.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Validate commits the focused control's pending value and EndEdit pushes the current row
        ' into the Tag table, so Update writes every change; the form closes only if all three
        ' succeed, otherwise the message is shown and edits stay.
        Try
            Validate()
            TagBindingSource.EndEdit()
            TagTableAdapter.Update(DrateNex_OfficeDataSet.Tag)
            Close()

        Catch ex As Exception
            Msg(ex.Message)

        End Try
    End Sub

    Private Sub frmTags_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Shortcuts reuse the button handlers; Ctrl+X closes only while no grid cell is being
            ' edited.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton2_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Key-handling errors are appended to a log file under the startup folder instead of
            ' being shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Add Tag " & "MyBase.KeyDown " & _
                                         Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
