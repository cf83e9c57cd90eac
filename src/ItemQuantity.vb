''' <summary>
''' One-value entry shown in a flyout: the caller sets the caption (Quantity, Price, Discount) and
''' the starting value, then reads TextEdit1.Text back after the flyout closes.
''' </summary>
Public Class ItemQuantity
    Dim StartValue As String

    Private Sub ItemQuantity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StartValue = TextEdit1.Text
        TextEdit1.Focus()
        TextEdit1.SelectAll()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If TextEdit1.Text.Trim = "" OrElse Not IsNumeric(TextEdit1.Text) Then
            Msg("Please Enter " & LabelControl3.Text & "...!!!")
            TextEdit1.Focus()
            Return
        End If
        FindForm().DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Close puts the starting value back, so the caller keeps what it had.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TextEdit1.Text = StartValue
        FindForm().DialogResult = DialogResult.Cancel
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton1.PerformClick()
        If e.KeyCode = Keys.Escape Then SimpleButton2.PerformClick()
    End Sub
End Class
