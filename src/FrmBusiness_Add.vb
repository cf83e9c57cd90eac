''' <summary>
''' Sets input masks on the name and mobile fields when loading, logs any failure, and returns OK to
''' the caller when SimpleButton1 is clicked.
''' </summary>
Public Class FrmBusiness_Add
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub FrmBusiness_Add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call Mask(txtName, EnumMask.UserName)
            Call Mask(txtMobile, EnumMask.Phone)
        Catch ex As Exception
            ' Appends the message plus the stack trace from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "  FrmBusiness_Add_Load  " + System.Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
