Imports System.IO

Public Class FrmAdjust_ChangePwd
    ''' <summary>
    ''' Blanks both password boxes and puts the cursor back in the old-password box; any exception
    ''' here is swallowed, so the caller's Catch never runs for it.
    ''' </summary>
    Private Sub Clear()
        Try
            txtOldPwd.Text = ""
            txtNewPwd.Text = ""
            txtOldPwd.Focus()
            txtOldPwd.SelectAll()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Clear()
        Catch ex As Exception
            ' Failures are appended to log.txt in the Setting folder under the startup path, then
            ' passed to ErrorMessage for display.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Adjust Change Password Clear " & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub FrmAdjust_ChangePwd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Loads the Login table into the dataset; the save handler later finds and updates the
            ' current user's row in this copy.
            Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
            txtOldPwd.Focus()
            txtOldPwd.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Adjust Change Password Load " & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Adjust Change Password Close" & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim db As New NewsDBMLDataContext
            ' Checks the typed old password against the row whose id equals _UserName;
            ' FirstOrDefault gives Nothing when no row matches, so a wrong password stops here
            ' before anything is changed.
            Dim result = (From i In db.TblLogins Order By i.UserName Where i.Adjust_Pwd = txtOldPwd.Text And i.id = _UserName Select i).FirstOrDefault
            If result Is Nothing Then
                MessageBox.Show("Password is incorrect")
                Exit Sub
            End If

            ' Find returns the index of the row whose id is _UserName; moving Position there makes
            ' it the current row that the next line writes the new password into.
            LoginBindingSource.Position = LoginBindingSource.Find("id", _UserName)
            GlobalModule.SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtNewPwd.Text)
            ' EndEdit commits the pending edit into the DataTable; without it the row would not be
            ' marked changed, and Update would write nothing to the database.
            Me.Validate()
            LoginBindingSource.EndEdit()
            LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)

            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Adjust Change Password Update " & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Ctrl+X closes, Ctrl+A saves and Ctrl+R clears; the handlers are called with Nothing because
    ''' they never read sender or e.
    ''' </summary>
    Private Sub Add_Users_New_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Errors here are only logged, with no message shown.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "CategoryLIst MyBase.KeyDown " & Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
