''' <summary>
''' Focuses sdiscount when loading, and SimpleButton2 sets DialogResult OK on the form FindForm
''' returns, ending a modal showing.
''' </summary>
Public Class FrmDiscountAllItemWisePer

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmDiscountAllItemWisePer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sdiscount.Focus()
    End Sub
End Class
