' Builds a printable sale report for one sale record, chosen by the id passed to the constructor,
' and adds a bar-style breakdown chart plus a B2B/B2C label. The constructor points the
' designer-created SQL data source at the configured database and binds the id to its first query
' parameter. As summaries on labels 14, 16, 18, 20, 22, 24, 27 and 33 are calculated, their
' SummaryCalculated handlers copy the totals into the Double fields below. When the chart is
' printed, it reads those fields, so it shows whatever values have been stored by then, and 0.0
' for any that are not yet set. NumberToWords is a standalone helper that turns an Integer into
' English words.
Imports DevExpress.DataAccess.Sql
Imports System.Data.SqlClient
Imports System.ServiceModel.Security.Tokens
Imports DevExpress.XtraReports.UI
Imports DevExpress.Export.Xl

Partial Public Class Sale_Report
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
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents XrPictureBox7 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CalculatedField3 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' These fields hold the computed summary values. Each is written by one SummaryCalculated
    ''' handler and read only when the chart is rebuilt, and each starts at 0.0 until its handler
    ''' runs.
    ''' </summary>
    Dim Taxable As Double = 0.0
    Dim ItemRate As Double = 0.0
    Dim Discount As Double = 0.0

    ''' <summary>
    ''' These are the tax components, each plotted as its own chart point.
    ''' </summary>
    Dim CGST As Double = 0.0
    Dim SGST As Double = 0.0
    Dim IGST As Double = 0.0

    ''' <summary>
    ''' CESS is plotted only when it is non-zero, while Total is always plotted last.
    ''' </summary>
    Dim CESS As Double = 0.0
    Dim Total As Double = 0.0
    Private Sub XrLabel10_AfterPrint(sender As Object, e As EventArgs)

    End Sub

    Private Sub XrLabel45_AfterPrint(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The id selects which sale the report loads. It is bound to the first parameter of the first
    ''' query on SqlDataSource1.
    ''' </summary>
    Public Sub New(id As Integer)
        MyBase.New()

        'This call is required by the report designer.
        InitializeComponent()


        ' This must come after InitializeComponent, because SqlDataSource1 is created there. The
        ' XpoProvider prefix tells the DevExpress data layer to use its SQL Server provider with
        ' the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString


        ' This assumes the designer defined at least one query with at least one parameter.
        ' Otherwise indexing with (0) throws.
        SqlDataSource1.Queries(0).Parameters(0).Value = id
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub XrLabel55_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrLabel55.PrintOnPage

    End Sub
    ''' <summary>
    ''' The number is split into million, thousand and hundred groups, and each group is converted
    ''' by recursion. For example, 1234567 gives "One Million Two Hundred and Thirty-Four Thousand
    ''' Five Hundred and Sixty-Seven". There is no billion tier, so 2000000000 becomes "Two Thousand
    ''' Million". Exact hundreds keep a trailing space, so 100 returns "One Hundred ".
    ''' </summary>
    Function NumberToWords(number As Integer) As String


        If number = 0 Then

            Return "Zero"

        End If

        ' Negative input is converted as its absolute value and prefixed with "Minus". For
        ' example, -5 gives "Minus Five".
        If number < 0 Then

            Return ("Minus " _
                        + NumberToWords(Math.Abs(number)))

        End If

        Dim words As String = ""

        If ((number \ 1000000) > 0) Then

            words += (NumberToWords((number \ 1000000)) + " Million ")

            number = (number Mod 1000000)

        End If

        If ((number \ 1000) > 0) Then

            words += (NumberToWords((number \ 1000)) + " Thousand ")

            number = (number Mod 1000)

        End If

        If ((number \ 100) > 0) Then

            words += (NumberToWords((number \ 100)) + " Hundred ")

            number = (number Mod 100)

        End If

        ' The remainder here is 1 to 99. "and " is added only when a larger group was already
        ' written, so 105 gives "One Hundred and Five" but 5 gives just "Five".
        If (number > 0) Then

            If (words <> "") Then

                words += "and "

            End If

            ' unitsMap covers 0 to 19 directly. Numbers from 20 to 99 take their tens word from
            ' tensMap, indexed by the tens digit (2 to 9 here), and add a hyphen and unit word for
            ' a non-zero ones digit. For example, 47 gives "Forty-Seven" and 40 gives "Forty".
            Dim unitsMap = New String() {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}

            Dim tensMap = New String() {"zero", "Ten", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

            If (number < 20) Then

                words += unitsMap(number)

            Else

                words += tensMap(number \ 10)

                If ((number Mod 10) > 0) Then

                    words += ("-" + unitsMap((number Mod 10)))

                End If

            End If

        End If

        Return words

    End Function

    Private Sub XrLabel57_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel57.BeforePrint

    End Sub

    ''' <summary>
    ''' The single series is rebuilt from the stored summary fields each time the chart prints. Any
    ''' exception is passed to GlobalModule.Msg instead of stopping the report.
    ''' </summary>
    Private Sub XrChart1_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrChart1.PrintOnPage

        Try
            ' Clearing first keeps repeated PrintOnPage calls from appending a second set of
            ' points.
            Me.XrChart1.Series(0).Points.Clear()
            ' ItemRate is converted to Int32 before plotting, so it is rounded to a whole number:
            ' 99.6 plots as 100, and 0.5 rounds to even and plots as 0. The other points keep
            ' their decimals.
            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("ItemRate", New Double() {Convert.ToInt32(ItemRate)}))
            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Taxable", New Double() {Taxable}))
            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Discount", New Double() {Discount}))


            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("CGST", New Double() {CGST}))
            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("SGST", New Double() {SGST}))
            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("IGST", New Double() {IGST}))

            ' The CESS point is added only when CESS is non-zero, so sales without cess show one
            ' bar fewer.
            If CESS = 0.0 And CESS = 0.0 Then
            Else
                Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("CESS", New Double() {CESS}))
            End If

            Me.XrChart1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Total", New Double() {Total}))
        Catch ex As Exception
            GlobalModule.Msg("erro" & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Each SummaryCalculated handler stores the label's computed summary (e.Value, an Object) into
    ''' its matching field. This relies on implicit conversion to Double.
    ''' </summary>
    Private Sub XrLabel18_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel18.SummaryCalculated
        Taxable = e.Value
    End Sub

    Private Sub XrLabel16_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel16.SummaryCalculated
        Discount = e.Value

    End Sub

    Private Sub XrLabel14_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel14.SummaryCalculated
        ItemRate = e.Value
    End Sub

    Private Sub XrLabel22_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel22.SummaryCalculated
        CGST = e.Value
    End Sub

    Private Sub XrLabel27_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel27.SummaryCalculated
        SGST = e.Value
    End Sub

    Private Sub XrLabel24_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel24.SummaryCalculated
        IGST = e.Value
    End Sub

    Private Sub XrLabel20_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel20.SummaryCalculated
        CESS = e.Value
    End Sub

    Private Sub XrLabel33_SummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles XrLabel33.SummaryCalculated
        Total = e.Value
    End Sub


    ''' <summary>
    ''' The suffix depends only on XrLabel3's printed text. An exact, case-sensitive "Business"
    ''' gives "- B2B", and anything else, including empty text, gives "- B2C".
    ''' </summary>
    Private Sub XrLabel31_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrLabel31.PrintOnPage
        If XrLabel3.Text = "Business" Then

            XrLabel31.Text = "- B2B"
        Else
            XrLabel31.Text = "- B2C"

        End If


    End Sub


    Private Sub Sale_Report_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub
End Class
