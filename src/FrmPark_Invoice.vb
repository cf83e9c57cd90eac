''' <summary>
''' Park dialog shown in a flyout: lists the bills already parked at this counter and takes the
''' name the new parked bill is kept under (TextEdit1, read back by the caller).
''' </summary>
Public Class FrmPark_Invoice

    Private Sub FrmPark_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim db As New DataClasses1DataContext
            GridControl1.DataSource = (From p In db.Parks
                                       Where p.Company_Code = _CompanyCode And p.Counter_Name = GblCounterName
                                       Order By p.id Descending).ToList
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Park Invoice Load" & Environment.NewLine & ex.ToString)
        End Try
        TextEdit1.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        FindForm().DialogResult = DialogResult.OK
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton1.PerformClick()
    End Sub
End Class
