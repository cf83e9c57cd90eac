' Shows a cash counter report in a DevExpress grid filled by SqlDataSource1, filtered by company
' code, a date range from two date editors and the counter name in GblCounterName. Loading the
' form sets both dates to today and fills the grid. The search button refills it with the chosen
' dates, and another button opens a print preview. ExporttoItem writes the grid to an .xls file
' and can then open it. Failures in each handler are appended to Setting\log.txt under the startup
' folder, and only print preview also shows them to the user.
Imports System.Data.SqlClient
Imports System.IO

Public Class DailyCashCounterReport

    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTDATEWISESTAFFREPORT"
                ' The hh pattern is a 12-hour clock with no AM/PM marker, so exports at the same
                ' clock time in the morning and afternoon of one day get the same default name.
                SaveFileDialog1.FileName = "EXPORTDATEWISESTAFFREPORT" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "EXPORT TO RPTDATEWISESTAFFREPORT " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Public Sub refresh()

        ' The stored connection string gets an XpoProvider prefix so the DevExpress data source
        ' uses its SQL Server provider.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so this order must match the order of parameters in the
        ' first query.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Queries(0).Parameters(3).Value = GblCounterName
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run lets the Load handler return at once. Invoke then moves the work back to
            ' the UI thread, because the date editors and the data source belong to that thread.
            Task.Run(Sub()
                         Invoke(New Action(Sub()
                                               Try
                                                   DateEdit1.DateTime = Now.Date
                                                   DateEdit2.DateTime = Now.Date
                                                   refresh()
                                               Catch ex As Exception
                                                   File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RPTDATEWISESTAFFREPORT REPORT LOAD" + Environment.NewLine + ex.ToString)
                                               Finally
                                                   ' StopAnimation sits in Finally so it runs whether
                                                   ' or not the refresh succeeded.
                                                   StopAnimation()
                                               End Try
                                           End Sub))
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RPTDATEWISESTAFFREPORT REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RPTDATEWISESTAFFREPORT SEARCH" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            GridView1.ShowPrintPreview()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RPTDATEWISESTAFFREPORT PRINT PREVIEW" + Environment.NewLine + ex.ToString)
            MessageBox.Show(ex.Message, "Print Preview", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
