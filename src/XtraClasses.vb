''' <summary>
''' The licence check of the start (Startup, before a mode opens): a licensed or trial copy goes on;
''' when the trial is over the activation box is shown, and a copy still not licensed after it ends.
''' </summary>
Public Class XtraClasses

    Public Shared Sub Activation()
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        If lic.License() = "Licensed" OrElse lic.RestDays > 0 Then Return
        Msg("W:The trial period of " & _ProductName & " ended on " & lic.ExpireDate.ToString("dd MMM yyyy") & ". Activate the product to go on.")
        Activatebox.ShowDialog()
        If New Workstation.LicenseManagement("Speech1", _ProductName, 15).License() <> "Licensed" Then End
    End Sub
End Class
