''' <summary>
''' Lets the user edit the current company's email settings through a bound dataset, saves them to
''' the database and copies them into shared variables before closing. Loading fills the Company
''' table only with rows matching _CompanyCode. Saving commits pending edits, updates the database,
''' then reads the current row, so the variables match what was written. Ctrl+S runs the same save
''' and Ctrl+X closes without saving.
''' </summary>
Public Class Email_Manager

    Private Sub Email_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Validate and EndEdit push values still held in controls into the row; without them
            ' Update could miss the last edited field.
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            _EmailHost = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailHost"))
            _EmailDisplayName = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailDisplayName"))
            _EmailPassword = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailPassword"))
            _From = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "From"))
            Me.Close()
        Catch ex As Exception
            ' A failure is logged and then shown to the user, and the form stays open.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Email_Manager SimpleButton1.click" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub Email_Manager_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.S Then
                ' The save handler ignores its arguments, so Nothing is passed for both.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Email Manager MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
