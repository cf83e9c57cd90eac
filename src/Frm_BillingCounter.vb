''' <summary>
''' Sets this PC's billing counter name, the first line of BillingCounter.txt beside the program.
''' "Add" starts empty (first Admin sign-in); "Edit" shows the current name.
''' </summary>
Public Class Frm_BillingCounter
    ReadOnly CounterFile As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"

    Public Sub New(ByVal mode As String)
        InitializeComponent()
        If mode = "Edit" AndAlso IO.File.Exists(CounterFile) Then
            TextEdit1.Text = IO.File.ReadAllLines(CounterFile).FirstOrDefault()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If TextEdit1.Text.Trim = "" Then
            Msg("W:Please enter the counter name")
            Exit Sub
        End If
        IO.File.WriteAllText(CounterFile, TextEdit1.Text.Trim & Environment.NewLine)
        GblCounterName = TextEdit1.Text.Trim
        Startup.lblCounter.Text = GblCounterName
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
