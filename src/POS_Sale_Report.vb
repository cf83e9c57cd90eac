' Builds a DevExpress sale report for one record id and spells integers out in English. The
' constructor points the SQL data source at the configured SQL Server connection and binds the id
' to the query. The SummaryCalculated handlers copy each label's computed summary into a matching
' Double field. NumberToWords works recursively by groups of millions, thousands and hundreds.
Imports DevExpress.XtraReports.UI

Partial Public Class POS_Sale_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Each field is overwritten by its label's handler every time that summary is calculated, so
    ''' it holds the most recent value.
    ''' </summary>
    Dim Taxable As Double = 0
    Dim ItemRate As Double = 0
    Dim Discount As Double = 0
    Dim CGST As Double = 0
    Dim SGST As Double = 0
    Dim IGST As Double = 0
    Dim CESS As Double = 0
    Dim Total As Double = 0
    Private Sub XrLabel10_AfterPrint(sender As Object, e As EventArgs)

    End Sub

    Private Sub XrLabel45_AfterPrint(sender As Object, e As EventArgs)


    End Sub

    Sub New(id As Integer)
        InitializeComponent()
        ' InitializeComponent must run first because it creates SqlDataSource1. The XpoProvider
        ' prefix selects the SQL Server provider for the settings connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The id goes to the first parameter of the first query, so that query needs at least one
        ' parameter.
        SqlDataSource1.Queries(0).Parameters(0).Value = id
    End Sub
    Private Sub XrLabel55_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub
    ''' <summary>
    ''' Each group count is spelled by a recursive call. For 1234: "One Thousand ", leaving 234;
    ''' "Two Hundred ", leaving 34; then "and Thirty-Four".
    ''' </summary>
    Public Function NumberToWords(ByVal number As Integer) As String
        ' Convert an integer to words in US english.
        ' Return a number like 1234 as
        '    "One Thousand Two Hundred and Thirty-Four"
        If number = 0 Then Return "Zero"
        ' For Integer.MinValue, Math.Abs throws OverflowException.
        If number < 0 Then Return "Minus " & NumberToWords(Math.Abs(number))

        Dim words As String = ""

        If (number \ 1000000) > 0 Then
            words += NumberToWords(number \ 1000000) & " Million "
            number = number Mod 1000000
        End If
        If (number \ 1000) > 0 Then
            words += NumberToWords(number \ 1000) & " Thousand "
            number = number Mod 1000
        End If
        If (number \ 100) > 0 Then
            words += NumberToWords(number \ 100) & " Hundred "
            number = number Mod 100
        End If

        If number > 0 Then
            ' "and " is added only after a higher group, so 5 gives "Five" and 105 gives "One
            ' Hundred and Five".
            If words <> "" Then words += "and "

            Dim unitsMap() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
            Dim tensMap() As String = {"zero", "Ten", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

            If number < 20 Then
                words += unitsMap(number)
            Else
                ' Here number is 20 to 99, so tensMap index 0 is never used.
                words += tensMap(number \ 10)
                If number Mod 10 > 0 Then words += "-" & unitsMap(number Mod 10)
            End If
        End If
        ' Exact multiples keep a trailing space, so 1000 returns "One Thousand ".
        Return words
    End Function

    Private Sub XrChart1_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub

    Private Sub XrLabel18_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        ' e.Value is an Object and is converted implicitly to Double.
        Taxable = e.Value
    End Sub

    Private Sub XrLabel16_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        Discount = e.Value
    End Sub

    Private Sub XrLabel14_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        ItemRate = e.Value
    End Sub

    Private Sub XrLabel22_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        CGST = e.Value
    End Sub

    Private Sub XrLabel27_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        SGST = e.Value
    End Sub

    Private Sub XrLabel24_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        IGST = e.Value
    End Sub

    Private Sub XrLabel20_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        CESS = e.Value
    End Sub

    Private Sub XrLabel33_SummaryCalculated(sender As Object, e As TextFormatEventArgs)
        Total = e.Value
    End Sub

    Private Sub XrLabel31_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub

    Private Sub Sale_Report_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub
End Class
