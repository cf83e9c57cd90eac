' A form with three handlers: a checkbox turns a text input on or off, one button shows
' ErrorReport through Msg, and another shows a confirmation message between WaitStart and
' WaitStop, or the error text if Msg throws.
Imports System.Net.Mail

Public Class Report

    Private Sub Report_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        ' TextEdit1 is editable only while CheckEdit2 is checked.
        If CheckEdit2.Checked = True Then
            TextEdit1.Enabled = True
        Else
            TextEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        WaitStart()
        Try

            Msg("Report sended to devlopers.")

        Catch ex As Exception
            Msg("Sorry! We can't send report" & vbNewLine & "Error: " & ex.Message)
        End Try
        ' The Catch handles every Exception, so this call is reached and the wait indicator stops
        ' whether Msg succeeds or fails.
        WaitStop()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Msg(ErrorReport)
    End Sub

End Class
