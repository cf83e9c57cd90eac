' Builds a DevExpress report whose data comes from a SQL data source. The constructor sets that
' source's connection string and query parameter from the id it is given. As summaries are worked
' out during the report build, the SummaryCalculated handlers copy each result into a Double field
' of this instance. NumberToWords turns a whole number into English words by groups of millions,
' thousands and hundreds.
Imports System.Drawing.Printing

Partial Public Class Rpt_PurchaseOrder1
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' WithEvents on these designer-created controls is what lets the Handles clauses below attach
    ''' to their events.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CalculatedField2 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents CalculatedField1 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrPictureBox7 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine

    ''' <summary>
    ''' Each field starts at zero for every new report instance and holds the last summary value
    ''' reported by its label's SummaryCalculated event.
    ''' </summary>
    Dim Taxable As Double = 0.0
    Dim ItemRate As Double = 0.0
    Dim Discount As Double = 0.0
    Dim CGST As Double = 0.0
    Dim SGST As Double = 0.0
    Dim IGST As Double = 0.0
    Dim CESS As Double = 0.0
    Dim Total As Double = 0.0

    ''' <summary>
    ''' InitializeComponent must run first, since it creates SqlDataSource1 and its queries that the
    ''' following lines change.
    ''' </summary>
    Public Sub New(id As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' Only the first parameter of the first query gets the id, so the report's data is tied to
        ' the id passed to this constructor.
        SqlDataSource1.Queries(0).Parameters(0).Value = id
    End Sub

    ''' <summary>
    ''' Works recursively on groups: for 1234567 it yields "One Million ", then "Two Hundred and
    ''' Thirty-Four Thousand " from the call on 234, then "Five Hundred and Sixty-Seven".
    ''' </summary>
    Function NumberToWords(ByVal number As Integer) As String
        ' Zero only ever reaches this line as the top-level input, because every recursive call
        ' gets a quotient above zero.
        If number = 0 Then Return "Zero"
        ' A negative input is handled by prefixing "Minus " to the words for its absolute value.
        If number < 0 Then Return "Minus " & NumberToWords(Math.Abs(number))
        Dim words As String = ""
        ' Integer division picks out each group, and Mod keeps the remainder for the smaller
        ' groups below.
        If (number \ 1000000) > 0 Then
            words = words & (NumberToWords(number \ 1000000) + " Million ")
            number = number Mod 1000000
        End If
        If (number \ 1000) > 0 Then
            words = words & (NumberToWords(number \ 1000) + " Thousand ")
            number = number Mod 1000
        End If
        If (number \ 100) > 0 Then
            words = words & (NumberToWords(number \ 100) + " Hundred ")
            number = number Mod 100
        End If
        If number > 0 Then
            ' "and" goes before the last two digits only when a larger group came first, so 1005
            ' gives "One Thousand and Five" but 5 gives just "Five".
            If words <> "" Then
                words += "and "
            End If
            ' Values under 20 need their own words, so this table is indexed directly by the
            ' remainder.
            Dim unitsMap As String() = New String() {
        "Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven",
        "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"
    }
            Dim tensMap As String() = New String() {
        "zero", "Ten", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"
    }
            If number < 20 Then
                words += unitsMap(number)
            Else
                ' For 20 to 99 the tens word comes from number \ 10 and any units word is joined
                ' with a hyphen, so 47 gives "Forty-Seven".
                words += tensMap(number \ 10)
                If (number Mod 10) > 0 Then
                    words += "-" + unitsMap(number Mod 10)
                End If
            End If
        End If
        Return words
    End Function

    Private Sub XrLabel57_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrLabel57.BeforePrint

    End Sub
    ''' <summary>
    ''' e.Value holds the summary just calculated for this label; it is converted to Double when
    ''' stored in the field.
    ''' </summary>
    Private Sub XrLabel7_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel7.SummaryCalculated
        ItemRate = e.Value
    End Sub

    Private Sub XrLabel8_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel8.SummaryCalculated
        Discount = e.Value
    End Sub

    Private Sub XrLabel13_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel13.SummaryCalculated
        Taxable = e.Value
    End Sub

    Private Sub XrLabel14_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel14.SummaryCalculated
        CGST = e.Value
    End Sub
    Private Sub XrLabel15_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel15.SummaryCalculated
        SGST = e.Value
    End Sub
    Private Sub XrLabel16_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel16.SummaryCalculated
        IGST = e.Value
    End Sub
    Private Sub XrLabel17_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel17.SummaryCalculated
        CESS = e.Value
    End Sub
    Private Sub XrLabel22_SummaryCalculated(sender As Object, e As DevExpress.XtraReports.UI.TextFormatEventArgs) Handles XrLabel22.SummaryCalculated
        ' Like the handlers above, this keeps only the most recent value, so the field reflects
        ' the last summary the label reported.
        Total = e.Value
    End Sub

    Private Sub Sale_Report_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
    End Sub

End Class
