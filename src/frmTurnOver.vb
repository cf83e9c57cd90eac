''' <summary>
''' Asks for the two turnover figures the GSTR-1 JSON carries (gt and cur_gt) before it is made.
''' </summary>
Public Class frmTurnOver
    Private Sub frmTurnOver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.EditValue = _CompanyAnualTurnOver
        TextEdit2.EditValue = _companyQuartlyTurnOver
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        _CompanyAnualTurnOver = Val(TextEdit1.EditValue)
        _companyQuartlyTurnOver = Val(TextEdit2.EditValue)
        DialogResult = DialogResult.Yes
        Close()
    End Sub
End Class
