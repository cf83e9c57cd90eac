''' <summary>
''' Dialog for taking cash against a total: the change box is recomputed as the cash is typed, and
''' the form closes with DialogResult OK either after the cash is checked or, through the second
''' button, straight away.
''' </summary>
Public Class FrmDueAmount
    Public Sub New(ByVal TotAmt As Double, ByVal ChangeAmt As Integer)
        InitializeComponent()
        Me.txtTAmout.Text = TotAmt
        Me.txtChangeAmount.Text = ChangeAmt
        Me.txtCashAmount.Focus()
    End Sub

    Private Sub TextEdit6_TextChanged(sender As Object, e As EventArgs) Handles txtCashAmount.TextChanged
        Try
            ' Change is cash minus total, recomputed on every edit; text that does not convert
            ' throws, the error is appended to Setting\log.txt, and the previous change stays
            ' shown.
            Me.txtChangeAmount.Text = Convert.ToDouble(Me.txtCashAmount.Text) - Convert.ToDouble(Me.txtTAmout.Text)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "POS  txtCashAmount.TextChanged" + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Dim cashValue As Double
        ' Empty, non-numeric or zero cash is refused, as is negative change; with total 50 and
        ' cash 40, change is -10 and the dialog stays open.
        If Me.txtCashAmount.Text = "" OrElse Not Double.TryParse(Me.txtCashAmount.Text, cashValue) OrElse cashValue = 0 OrElse Convert.ToDouble(Me.txtChangeAmount.Text) < 0 Then
            Msg("Please Enter Cash Amount...!!!")
            Return
        End If
        FindForm().DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs) Handles SimpleButton26.Click
        ' Closes with OK without checking the cash entered.
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub FrmDueAmount_Load(sender As Object, e As EventArgs) Handles MyBase.Load   'Form Load
        Me.txtCashAmount.Focus()
    End Sub
End Class
