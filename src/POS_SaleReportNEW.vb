' Builds a DevExpress report whose SQL data source is pointed at the office database and filtered
' by an id passed to the constructor. SummaryCalculated handlers copy computed totals (taxable,
' rate, discount, the tax amounts and the grand total) into private Double fields as the report
' prints. NumberToWords turns a whole number into English words by recursion.
Imports DevExpress.XtraReports.UI

Partial Public Class POS_SaleReportNEW
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Each field starts at 0 and is overwritten by its SummaryCalculated handler, so it holds only
    ''' the latest summary value computed.
    ''' </summary>
    Private Taxable As Double = 0
    Private ItemRate As Double = 0
    Private Discount As Double = 0
    Private CGST As Double = 0
    Private SGST As Double = 0
    Private IGST As Double = 0
    Private CESS As Double = 0
    Private Total As Double = 0

    Private Sub XrLabel10_AfterPrint(sender As Object, e As EventArgs)
    End Sub

    Private Sub XrLabel45_AfterPrint(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' The id goes into the first parameter of the first query. That query must therefore declare
    ''' at least one parameter, or the indexing throws.
    ''' </summary>
    Public Sub New(id As Integer)
        InitializeComponent()

        ' The "XpoProvider=MSSqlServer;" prefix tells the DevExpress data source which provider to
        ' use. The rest of the string comes from application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" _
                    & My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource1.Queries(0).Parameters(0).Value = id
    End Sub

    Private Sub XrLabel55_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub

    ''' <summary>
    ''' Peels off millions, then thousands, then hundreds, and spells each group by recursing on it.
    ''' For example, 1234567 becomes "One Million Two Hundred and Thirty-Four Thousand Five Hundred
    ''' and Sixty-Seven".
    ''' </summary>
    Function NumberToWords(number As Integer) As String
        If number = 0 Then
            Return "Zero"
        End If

        ' Math.Abs on Integer.MinValue throws OverflowException, so that one negative value cannot
        ' be converted.
        If number < 0 Then
            Return "Minus " & NumberToWords(Math.Abs(number))
        End If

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

        ' Only the part below 100 is left here. "and " is added only if a larger group came before
        ' it, so 105 gives "One Hundred and Five" while 5 gives "Five".
        If number > 0 Then
            If words <> "" Then
                words += "and "
            End If

            Dim unitsMap As String() = New String() {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
            Dim tensMap As String() = New String() {"zero", "Ten", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

            ' Numbers from 20 to 99 use the tens word plus an optional hyphenated unit; 47 gives
            ' "Forty-Seven" and 40 gives "Forty". Index 0 and 1 of tensMap are never reached.
            If number < 20 Then
                words += unitsMap(number)
            Else
                words += tensMap(number \ 10)
                If (number Mod 10) > 0 Then
                    words += "-" & unitsMap(number Mod 10)
                End If
            End If
        End If

        Return words
    End Function

    Private Sub XrChart1_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub
    ''' <summary>
    ''' CDbl accepts numeric and numeric-string values. A DBNull summary raises
    ''' InvalidCastException.
    ''' </summary>
    Private Sub XrLabel18_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        Taxable = CDbl(e.Value)
    End Sub
    Private Sub XrLabel16_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        Discount = CDbl(e.Value)
    End Sub
    Private Sub XrLabel14_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        ItemRate = CDbl(e.Value)
    End Sub

    Private Sub XrLabel22_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        CGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel27_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        SGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel24_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        IGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel20_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        CESS = CDbl(e.Value)
    End Sub

    Private Sub XrLabel33_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs)
        Total = CDbl(e.Value)
    End Sub

    Private Sub XrLabel31_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

    End Sub

    Private Sub Sale_Report_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint

    End Sub
End Class
