Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Drawing2D
Imports System.Windows
Imports Newtonsoft.Json

Public Class FrmLogingFruitVeg
    ''' <summary>
    ''' Returns a new, empty table with two string columns, CompanyId and CompanyName; callers add
    ''' the rows.
    ''' </summary>
    Public Function CompanyDataTable() As DataTable
        Dim result As New DataTable()
        result.Columns.Add("CompanyId", GetType(String))
        result.Columns.Add("CompanyName", GetType(String))
        Return result
    End Function
    ''' <summary>
    ''' Refills the form from the values saved by a login. If any getreg call or conversion throws,
    ''' the remaining fields are skipped and the error is ignored.
    ''' </summary>
    Private Sub FrmLogingFruitVeg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUserName.Focus()
        Try
            txtUserName.Text = getreg(_ProductName, "regFruitUsername")
            txtPassword.Text = getreg(_ProductName, "regFruitPasswd")
            txturl.Text = getreg(_ProductName, "regFruitUrl")
            ' The stored value is converted to Boolean for the check box, so a value that cannot
            ' convert ends the load through the Catch.
            ChkInventory.Checked = getreg(_ProductName, "regFruitUploadInventory")
            CkhUploadInvoice.Checked = getreg(_ProductName, "regFruitUploadInvoice")
        Catch ex As Exception

        End Try
    End Sub
  
    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        Try

            Dim api As New AplUpdate
            Dim response As String = ""

            ' Email and password are escaped for the query string, but the base URL is used
            ' exactly as typed. The response is expected to be a JSON array of LoginCounter
            ' objects.
            response = api.GetApi(txturl.Text & "/counterlogin?email=" & Uri.EscapeDataString(txtUserName.Text) & "&password=" & Uri.EscapeDataString(txtPassword.Text))
            ' Text that is not such an array makes this throw. A JSON null yields Nothing, and the
            ' loop then throws. In both cases the Catch reports a failed login.
            Dim counters As LoginCounter() = JsonConvert.DeserializeObject(Of LoginCounter())(response)
            ' An empty array shows no message and saves nothing. With several entries, each one
            ' overwrites the same keys and shows its own message, so the last entry's values are
            ' the ones kept.
            For Each counter As LoginCounter In counters
                ' CBool throws if Login is not convertible, which lands in the Catch.
                If CBool(counter.Login) Then
                    setreg(_ProductName, "regFruitUsername", txtUserName.Text)
                    setreg(_ProductName, "regFruitPasswd", txtPassword.Text)
                    ' The counter and company values from the server are kept in the registry
                    ' alongside the settings.
                    setreg(_ProductName, "regFruitCounterid", counter.counter_id)
                    setreg(_ProductName, "regFruitCompanyID", counter.company_id)
                    setreg(_ProductName, "regFruitCompanyName", counter.companyname)
                    setreg(_ProductName, "regFruitUploadInvoice", CkhUploadInvoice.Checked)
                    setreg(_ProductName, "regFruitUploadInventory", ChkInventory.Checked)
                    setreg(_ProductName, "regFruitUrl", txturl.Text)
                    XtraMessageBox.Show("SuccessFully login", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' On a refused login, the credentials and URL are still saved. The counter and
                    ' company are cleared, and both upload flags are forced to False whatever the
                    ' check boxes show.
                    setreg(_ProductName, "regFruitUsername", txtUserName.Text)
                    setreg(_ProductName, "regFruitPasswd", txtPassword.Text)
                    setreg(_ProductName, "regFruitCounterid", "")
                    setreg(_ProductName, "regFruitCompanyID", 0)
                    setreg(_ProductName, "regFruitCompanyName", "")
                    setreg(_ProductName, "regFruitUploadInvoice", False)
                    setreg(_ProductName, "regFruitUploadInventory", False)
                    setreg(_ProductName, "regFruitUrl", txturl.Text)
                    XtraMessageBox.Show("Fail login", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next


        Catch ex As Exception
            XtraMessageBox.Show("Fail login: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the saved login and upload flags. The URL is written before the text box is emptied,
    ''' so the stored URL keeps its current value while the form shows it blank.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            setreg(_ProductName, "regFruitUsername", "")
            setreg(_ProductName, "regFruitPasswd", "")
            setreg(_ProductName, "regFruitCounterid", "")
            setreg(_ProductName, "regFruitCompanyID", 0)
            setreg(_ProductName, "regFruitCompanyName", "")
            setreg(_ProductName, "regFruitUploadInvoice", False)
            setreg(_ProductName, "regFruitUploadInventory", False)
            setreg(_ProductName, "regFruitUrl", txturl.Text)
            txtUserName.Text = ""
            txtPassword.Text = ""
            txturl.Text = ""
            ChkInventory.Checked = False
            CkhUploadInvoice.Checked = False
        Catch ex As Exception

        End Try
    End Sub
End Class
