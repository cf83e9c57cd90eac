Imports System.Data.SqlClient

''' <summary>
''' Today's cash-book rows (Staff_Master) of this billing counter, oldest first, so the last row's
''' closing amount is the cash the POS "Cash Counter" button shows.
''' </summary>
Public Class CashCounterRecord

    Private Sub CashCounterRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Using connection As New SqlConnection(GblConectionString)
                Dim cmd As New SqlCommand("SELECT P_Date, Type, Doc_No, Cr_Dr, Amount, Closing_Amount, Remark FROM Staff_Master WHERE Billing_Counter = @Counter AND Company_Code = @CompanyCode AND P_Date >= @Date1 AND P_Date < @Date2 ORDER BY P_Date, ID", connection)
                cmd.Parameters.AddWithValue("@Counter", If(GblCounterName, ""))
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@Date1", Date.Today)
                cmd.Parameters.AddWithValue("@Date2", Date.Today.AddDays(1))
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                End Using
            End Using
            GridControl1.DataSource = dt
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Cash Counter Record Load" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
