''' <summary>
''' Ledger of one bank (its first query parameter is the bank's id), printed from frmBank_Balance.
''' </summary>
Public Class Bank_Ledger_Report

    Public Sub New()
        InitializeComponent()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
    End Sub
End Class
