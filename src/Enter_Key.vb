''' <summary>
''' Licence key entry (Activatebox's "enter key" link): the key goes to the licence library, which
''' decides; Activatebox checks the licence again when this closes.
''' </summary>
Public Class Enter_Key

    Private Sub Enter_Key_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl2.Text = GetPC_ID()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        If lic.ActivateProduct(TextEdit1.Text.Trim) Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Msg("W:This key can't activate " & _ProductName & ".")
        End If
    End Sub
End Class
