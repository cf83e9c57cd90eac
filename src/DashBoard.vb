Imports System.Data.SqlClient

''' <summary>
''' Sales dashboard of the company: today's bills and amount, this month's amount, and today's
''' items by amount. DashBoradHandler hosts it full screen; ShowDialog opens that host.
''' </summary>
Public Class DashBoard

    ''' <summary>
    ''' The host is disposed by the Using once its dialog closes, and its result is passed back to
    ''' the caller.
    ''' </summary>
    Public Function ShowDialog() As DialogResult
        Using host As New DashBoradHandler
            Return host.ShowDialog()
        End Using
    End Function

    Private Sub DashBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both dates are sent as yyyy-MM-dd text. The month range runs from the 1st through
            ' today, so on the 17th it covers days 1 to 17.
            Dim today As String = Date.Today.ToString("yyyy-MM-dd")
            Dim monthStart As String = New Date(Date.Today.Year, Date.Today.Month, 1).ToString("yyyy-MM-dd")
            Using connection As New SqlConnection(GblConectionString)
                connection.Open()
                ' An aggregate without GROUP BY always returns one row. On a day with no invoices,
                ' COUNT gives 0 and ISNULL turns the empty SUM into 0, so the labels show 0 and
                ' 0.00.
                Dim cmd As New SqlCommand("SELECT COUNT(*) AS Bills, ISNULL(SUM([Grand Total]), 0) AS Amount FROM [Sale Invoice] WHERE [Company Code] = @CompanyCode AND [Invoice Date] = @Today", connection)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@Today", today)
                Using dr = cmd.ExecuteReader()
                    If dr.Read() Then
                        lblTodayBills.Text = dr("Bills").ToString
                        ' The n2 format adds group separators and two decimals, so 12345.6 shows
                        ' as 12,345.60 in an English culture.
                        lblTodaySales.Text = Convert.ToDouble(dr("Amount")).ToString("n2")
                    End If
                End Using

                cmd = New SqlCommand("SELECT ISNULL(SUM([Grand Total]), 0) FROM [Sale Invoice] WHERE [Company Code] = @CompanyCode AND [Invoice Date] >= @MonthStart AND [Invoice Date] <= @Today", connection)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@MonthStart", monthStart)
                cmd.Parameters.AddWithValue("@Today", today)
                lblMonthSales.Text = Convert.ToDouble(cmd.ExecuteScalar()).ToString("n2")

                ' Lines are filtered through their invoice header's company and date. The LEFT
                ' JOIN keeps lines whose item has no match; they are grouped together under a null
                ' name. Items are listed from the highest amount down.
                cmd = New SqlCommand("SELECT I.[Item Name], SUM(L.Quantity) AS Quantity, SUM(L.[Total Amt.]) AS Amount FROM [Sale Invoice Item List] L INNER JOIN [Sale Invoice] H ON H.id = L.[Invoice Code] LEFT JOIN Item I ON I.id = L.Item WHERE H.[Company Code] = @CompanyCode AND H.[Invoice Date] = @Today GROUP BY I.[Item Name] ORDER BY SUM(L.[Total Amt.]) DESC", connection)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@Today", today)
                Dim dt As New DataTable
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                End Using
                GridControl1.DataSource = dt
            End Using
        Catch ex As Exception
            ' A failure in any query skips the steps after it, and labels already filled keep
            ' their values. The error is only appended to the log and nothing is shown to the
            ' user.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "DashBoard Load" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
