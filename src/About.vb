''' <summary>
''' Fills the About window's labels from shared product and company values and from getreg lookups
''' under the product name, and builds a license object to show its trial expiration date. All work
''' happens on Load, so the labels reflect values at the moment the form opens. The website label
''' opens that address through the shell, and one button closes the form.
''' </summary>
Public Class About

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl2.Text = "Customer Eva. ©, " + _ProductCompanyName
        LabelControl3.Text = "Brasatix Pos And Acounting Software " & _verson & " build " & _Build
        LabelControl6.Text = "Licensed to: <B>" + getreg(_ProductName, "username")
        LabelControl7.Text = "Licensed type: <B>Enterprise"
        LabelControl1.Text = _ProductCompanyWebSite
        LabelControl12.Text = _ProductCompanyOfficeNumber
        LabelControl13.Text = _ProductCompanyAddress
        LabelControl16.Text = _ProductCompanyWebSite
        LabelControl15.Text = _ProductCompanyHelpLineNumber
        LabelControl11.Text = _ProductCompanyName

        ' An empty stored date shows "Unknown" rather than a bare label.
        If getreg(_ProductName, "registerdate") = "" Then
            LabelControl8.Text = "Registration date: Unknown"
        Else
            LabelControl8.Text = "Registration date: " + getreg(_ProductName, "registerdate")
        End If

        ' Created only to read ExpireDate for display below.
        Dim _lic As New Workstation.LicenseManagement("Speech1", _ProductName, 7)

        LabelControl9.Text = "Trial expiration date: <B>" & _lic.ExpireDate.ToShortDateString

        Me.Text = "About"


    End Sub

    Private Sub LabelControl5_Click(sender As Object, e As EventArgs) Handles LabelControl5.Click

    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        ' Process.Start hands the string to the shell, which opens it with its default handler.
        Process.Start(_ProductCompanyWebSite)
    End Sub

    Private Sub LabelControl10_Click(sender As Object, e As EventArgs) Handles LabelControl10.Click
        Msg("Not application at this moment")
    End Sub
End Class
