''' <summary>
''' Names the weighing scale's serial port: the first line of PortSetting.txt beside the program,
''' which the point of sale opens.
''' </summary>
Public Class FrmPortSetting
    ReadOnly PortFile As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\PortSetting.txt"

    Private Sub FrmPortSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IO.File.Exists(PortFile) Then TextEdit1.Text = IO.File.ReadAllLines(PortFile).FirstOrDefault()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If TextEdit1.Text.Trim = "" Then
            Msg("W:Please enter the port name")
            Exit Sub
        End If
        IO.File.WriteAllText(PortFile, TextEdit1.Text.Trim & Environment.NewLine)
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
