''' <summary>
''' Two dates, from and to, asked in a dialog (frmBank_Balance's date filter). Both start at today.
''' </summary>
Public Class DateBetween

    Public Sub New()
        InitializeComponent()
        DateEdit1.DateTime = Today
        DateEdit2.DateTime = Today
    End Sub
End Class
