' Builds a DevExpress quotation report whose data comes from SqlDataSource1, filtered by a single
' record id placed in the first parameter of its first query. As the report prints, each
' SummaryCalculated handler copies one label's computed summary into a matching Double field. The
' chart's PrintOnPage handler later reads those fields to plot one point per amount. The chart
' therefore depends on the summaries being calculated before it prints, and any field not yet set
' is plotted as 0. NumberToWords is a standalone helper that spells out whole numbers in English.
Imports DevExpress.XtraReports.UI

Partial Public Class Quotation_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape2 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape4 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CalculatedField1 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CalculatedField2 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrPictureBox7 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CalculatedField3 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart

    ''' <summary>
    ''' These fields are the state shared by the summary handlers and the chart: each is written
    ''' only by its SummaryCalculated handler and read only by XrChart1_PrintOnPage.
    ''' </summary>
    Dim Taxable As Double = 0
    Dim ItemRate As Double = 0
    Dim Discount As Double = 0
    Dim CGST As Double = 0
    Dim SGST As Double = 0
    Dim IGST As Double = 0
    Dim CESS As Double = 0
    Dim Total As Double = 0

    ''' <summary>
    ''' The id goes into the first parameter of the first query, so the data source must define at
    ''' least one query with at least one parameter or this indexing throws.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        InitializeComponent()
        SqlDataSource1.Queries(0).Parameters(0).Value = id
    End Sub

    Private Sub XrLabel55_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrLabel55.PrintOnPage
    End Sub

    ''' <summary>
    ''' Works recursively by splitting off the millions, thousands and hundreds, spelling each group
    ''' with this same function, then spelling the remaining 1 to 99. For example, 1234567 gives
    ''' "One Million Two Hundred and Thirty-Four Thousand Five Hundred and Sixty-Seven", while a
    ''' round value such as 2000 ends with a trailing space ("Two Thousand ").
    ''' </summary>
    Function NumberToWords(ByVal number As Integer) As String
        If number = 0 Then Return "Zero"

        ' Integer.MinValue has no positive Integer counterpart, so Math.Abs throws
        ' OverflowException for it.
        If number < 0 Then Return "Minus " + NumberToWords(Math.Abs(number))

        Dim words As String = ""

        If (number \ 1000000) > 0 Then
            words += NumberToWords(number \ 1000000) + " Million "
            number = number Mod 1000000
        End If

        If (number \ 1000) > 0 Then
            words += NumberToWords(number \ 1000) + " Thousand "
            number = number Mod 1000
        End If

        If (number \ 100) > 0 Then
            words += NumberToWords(number \ 100) + " Hundred "
            number = number Mod 100
        End If

        If number > 0 Then
            ' "and" is inserted only when a higher group was already written, so 45 gives
            ' "Forty-Five" but 145 gives "One Hundred and Forty-Five".
            If words <> "" Then words += "and "

            Dim unitsMap As String() = New [String](19) {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
            Dim tensMap As String() = New [String](9) {"zero", "Ten", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

            If number < 20 Then
                words += unitsMap(number)
            Else
                ' At this point number is between 20 and 99, so the index runs from 2 to 9 and the
                ' "zero" entry is never reached.
                words += tensMap(number \ 10)
                If (number Mod 10) > 0 Then words += "-" + unitsMap(number Mod 10)
            End If
        End If

        Return words
    End Function

    Private Sub XrLabel57_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel57.BeforePrint
    End Sub

    Private Sub XrChart1_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrChart1.PrintOnPage
        Try
            ' The points are cleared first so that each print of the chart rebuilds the series
            ' instead of appending to points left from an earlier pass.
            XrChart1.Series(0).Points.Clear()
            ' Convert.ToInt32 rounds the item rate to a whole number, with halves going to the
            ' even value (1234.5 plots as 1234, 1235.5 as 1236), while every other point keeps its
            ' fractional part.
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("ItemRate", New Double() {Convert.ToInt32(ItemRate)}))
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Taxable", {Taxable}))
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Discount", {Discount}))
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("CGST", {CGST}))
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("SGST", {SGST}))
            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("IGST", {IGST}))

            ' For a Double, comparing with Nothing is the same as comparing with 0, so the CESS
            ' point appears only when the cess summary is nonzero; the other points are added even
            ' when they are zero.
            If Not CESS = 0 And Not CESS = Nothing Then
                XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("CESS", {CESS}))
            End If

            XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Total", {Total}))

        Catch ex As Exception
            ' Any failure while building the points is passed to Msg with the exception text, and
            ' the print continues.
            Msg("erro" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each handler stores its label's summary in the field the chart reads. The label-to-field
    ''' pairing is set only here, so XrLabel18 feeds Taxable and XrLabel14 feeds ItemRate,
    ''' regardless of label numbering.
    ''' </summary>
    Private Sub XrLabel18_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel18.SummaryCalculated
        Taxable = CDbl(e.Value)
    End Sub

    Private Sub XrLabel16_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel16.SummaryCalculated
        Discount = CDbl(e.Value)
    End Sub

    Private Sub XrLabel14_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel14.SummaryCalculated
        ItemRate = CDbl(e.Value)
    End Sub

    Private Sub XrLabel22_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel22.SummaryCalculated
        CGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel27_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel27.SummaryCalculated
        SGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel24_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel24.SummaryCalculated
        IGST = CDbl(e.Value)
    End Sub

    Private Sub XrLabel20_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel20.SummaryCalculated
        CESS = CDbl(e.Value)
    End Sub

    Private Sub XrLabel33_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel33.SummaryCalculated
        Total = CDbl(e.Value)
    End Sub

    ''' <summary>
    ''' Runs before the report prints and sets the same query parameter from EditRecordID, replacing
    ''' the value passed to the constructor.
    ''' </summary>
    Private Sub Sale_Report_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = EditRecordID
    End Sub

End Class
