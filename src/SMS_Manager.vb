''' <summary>
''' Fills the dataset's company table for the current company code when the form loads.
''' </summary>
Public Class SMS_Manager

    Private Sub SMS_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' _CompanyCode must be set before the form loads.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub
End Class
