''' <summary>
''' Edits two check-box flags, Expenses and Receipt, which are stored as JSON in the Login table's
''' Json column. Loading fills the Login table and selects the first lookup entry. Each lookup
''' change loads that entry's JSON into check boxes 0 and 1. Saving serializes those check states
''' into the binding source's current row and updates the database. Ctrl+S saves and Ctrl+X closes.
''' </summary>
Public Class frmAllowedAction


    Private Sub frmAllowedAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
        LookUpEdit1.ItemIndex = 0
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Try
            Dim Js As Login_Json = New Login_Json()
            Js.Expenses = CheckedListBoxControl1.Items(0).CheckState
            Js.Receipt = CheckedListBoxControl1.Items(1).CheckState
            SetCurrentRowValueViaBinding(LoginBindingSource, "Json", Newtonsoft.Json.JsonConvert.SerializeObject(Js))
            ' EndEdit commits the pending row change so Update can see it; without it the new Json
            ' would not reach the database.
            LoginBindingSource.EndEdit()
            LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Allowed Action  SimpleButton1.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
        ' The form closes even when saving failed, after the error has been logged and shown.
        Me.Close()

    End Sub


    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            Dim Js As Login_Json = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Login_Json)(Convert.ToString(LookUpEdit1.GetColumnValue("Json")))
            CheckedListBoxControl1.Items(0).CheckState = Js.Expenses
            CheckedListBoxControl1.Items(1).CheckState = Js.Receipt
        Catch ex As Exception
            ' Missing, empty or malformed JSON makes both actions default to checked.
            CheckedListBoxControl1.Items(0).CheckState = CheckState.Checked
            CheckedListBoxControl1.Items(1).CheckState = CheckState.Checked
        End Try

    End Sub

    Private Sub frmAllowedAction_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf (e.Control AndAlso e.KeyCode = Keys.S) Then
                ' Passing Nothing works because the handler never reads its arguments.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Allow Action MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
