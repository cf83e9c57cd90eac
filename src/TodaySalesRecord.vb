Imports System.Data.SqlClient

''' <summary>
''' Today's sale bills of this company, every counter, with the totals in the footer (the figure
''' the POS "Today Sales" button shows).
''' </summary>
Public Class TodaySalesRecord

    Private Sub TodaySalesRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Using connection As New SqlConnection(GblConectionString)
                ' The LEFT JOIN keeps invoices with no matching Business row, whose name then
                ' comes back as DBNull; the newest invoice id is listed first.
                Dim cmd As New SqlCommand("SELECT H.[Invoice ID], B.[Business Name], H.Counter_Name, H.[Total Taxable], H.[Total Tax], H.[Grand Total] FROM [Sale Invoice] H LEFT JOIN Business B ON B.id = H.[Business Name] WHERE H.[Company Code] = @CompanyCode AND H.[Invoice Date] = @InvoiceDate ORDER BY H.id DESC", connection)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' Only today's local date is matched, sent as a yyyy-MM-dd string.
                cmd.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
                Using sda As New SqlDataAdapter(cmd)
                    ' Fill opens and closes the connection itself.
                    sda.Fill(dt)
                End Using
            End Using
            ' The DataTable stays usable after the connection is disposed; on an error, the grid
            ' keeps its previous source.
            GridControl1.DataSource = dt
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Today Sales Record Load" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
