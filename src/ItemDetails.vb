Public Class itemdetails
    Private Sub TextEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit3.EditValueChanged

    End Sub

    Private Sub itemdetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the Item table rows selected by the adapter's FillBy query for EditRecordID before
        ' the form appears.
        ItemTableAdapter.FillBy(DrateNex_OfficeDataSet.Item, EditRecordID)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim form = Me.FindForm()
        ' If the form was opened with ShowDialog, setting DialogResult closes it and returns OK to
        ' the caller.
        form.DialogResult = DialogResult.OK
    End Sub
End Class
