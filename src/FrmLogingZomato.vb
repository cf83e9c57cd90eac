Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

''' <summary>
''' Sign-in to the online food-order service; the account is checked by the service's counter
''' login and kept in the registry like the cloud shop's (FrmLogingFruitVeg).
''' </summary>
Public Class FrmLogingZomato
    Private Sub FrmLogingZomato_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fields show whatever the last successful login saved.
        txtUserName.Text = getreg(_ProductName, "regZomatoUsername")
        txtPassword.Text = getreg(_ProductName, "regZomatoPasswd")
        txturl.Text = getreg(_ProductName, "regZomatoUrl")
    End Sub

    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        Try
            ' The user name and password are escaped into the query string. The URL text is used
            ' as typed, with /counterlogin appended.
            Dim response As String = New AplUpdate().GetApi(txturl.Text & "/counterlogin?email=" & Uri.EscapeDataString(txtUserName.Text) & "&password=" & Uri.EscapeDataString(txtPassword.Text))
            Dim counters As LoginCounter() = JsonConvert.DeserializeObject(Of LoginCounter())(response)
            ' Only a non-empty array whose first entry's Login converts to True counts as success.
            ' A response that deserializes to null or to an empty array is a failed login.
            If counters IsNot Nothing AndAlso counters.Length > 0 AndAlso CBool(counters(0).Login) Then
                setreg(_ProductName, "regZomatoUsername", txtUserName.Text)
                setreg(_ProductName, "regZomatoPasswd", txtPassword.Text)
                setreg(_ProductName, "regZomatoUrl", txturl.Text)
                ' The company id is taken from the first counter returned.
                setreg(_ProductName, "regZomatoCompanyID", counters(0).company_id)
                XtraMessageBox.Show("SuccessFully login", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Fail login", "Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' Network and JSON errors only show their message, and nothing is saved to the
            ' registry.
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' This clears the saved user name, password and company id, but the URL stays in the
        ' registry and in the text box.
        setreg(_ProductName, "regZomatoUsername", "")
        setreg(_ProductName, "regZomatoPasswd", "")
        setreg(_ProductName, "regZomatoCompanyID", "")
        txtUserName.Text = ""
        txtPassword.Text = ""
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
