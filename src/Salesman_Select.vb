''' <summary>
''' Loads the salesmen for the current company code when the form opens and focuses the selection
''' box; the button sets the dialog result to OK.
''' </summary>
Public Class Salesman_Select

    Dim GblMeaser As String

    Private Sub Salesman_Select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
        cmbSales.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' FindForm on a form returns that same form, so this sets the form's own dialog result.
        Me.FindForm.DialogResult = DialogResult.OK
    End Sub
End Class
