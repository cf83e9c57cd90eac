''' <summary>
''' Form for adding one HSN row. Loading starts a new bound row, and the button or Ctrl+S commits it
''' through the table adapter and closes the form, while IGST edits fill SGST and CGST with half
''' each; errors are appended to a log file.
''' </summary>
Public Class Add_HSN

    Private Sub Add_HSN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting a new row on load makes the bound editors fill a fresh record rather than an
        ' existing one.
        HSNBindingSource.AddNew()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Validate()
            ' EndEdit must precede Update, or the pending new row is not yet in the table and
            ' nothing is saved.
            Me.HSNBindingSource.EndEdit()
            Me.HSNTableAdapter.Update(Me.DrateNex_OfficeDataSet.HSN)

            Me.Close()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add HSN SimpleButton1.Click" & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub IGSTTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles IGSTTextEdit.EditValueChanged
        Try
            ' Example: IGST 18 gives SGST 9 and CGST 9; non-numeric text makes CDbl throw, which
            ' is only logged.
            SGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
            CGSTTextEdit.Text = CDbl(IGSTTextEdit.Text) / 2
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add HSN IGSTTextEdit_EditValueChanged" & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub Add_HSN_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True And e.KeyCode = Keys.S Then
                ' Passing Nothing works because the save handler never reads its arguments.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add HSN MyBase.KeyDown " & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
