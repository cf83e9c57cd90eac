' Part of a point-of-sale user control. On construction it loads the company, item and lookup
' tables for the current company code into the shared dataset, and hides SimpleButton11 unless the
' logged-in user is a manager. Fill_SaleAmt shows today's sales total and the counter's latest
' closing amount on two buttons. GETCODE and GETCODE_Park read a counter from the current company
' row through CompanyBindingSource and write it back incremented, so each call uses up one number.
Imports System.Data
Imports System.Data.SqlClient
Imports Workstation.ServiceModel.Ua
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class frmPOSMain1

    Inherits DevExpress.XtraEditors.XtraUserControl

    Dim strarr(1) As String
    Dim CustomerNm As String = ""
    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim zeroPattern As New StringBuilder

    ''' <summary>
    ''' Removes the "\bin\x86\Release" segment when the app runs from that build folder. Any other
    ''' startup path is kept unchanged.
    ''' </summary>
    Private appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")

    Private con As String = GblConectionString

    Public globalchangenames As Boolean = True

    Private dtDetail As New DataTable

    Private Sub Fill_SaleAmt()
        Try
            Dim dtNew As New DataTable

            Using conn1 As New SqlConnection(con)
                conn1.Open()
                Dim Select_query As New SqlCommand("Select Sum([Grand Total]) as Sale_Amt,[Invoice Date],[Company Code] from [dbo].[Sale Invoice] where [Invoice Date] = @InvoiceDate and [Company Code]=@CompanyCode group by [Invoice Date],[Company Code]", conn1)
                ' The date is sent as a "yyyy-MM-dd" string, so only invoices dated today with no
                ' time part match.
                Select_query.Parameters.AddWithValue("@InvoiceDate", DateTime.Now.Date.ToString("yyyy-MM-dd"))
                Select_query.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                Using dataadptr As New SqlDataAdapter(Select_query)
                    dataadptr.Fill(dtNew)
                End Using
                ' The query groups by date and company, so it returns one row: the day's total across
                ' all counters.
                If dtNew.Rows.Count > 0 Then
                    ' Convert.ToInt32 rounds half to even, so 1234.5 shows as 1234 and 1235.5
                    ' shows as 1236.
                    btnTodaySales.Caption = "Today Sales Rs." & Convert.ToInt32(dtNew.Rows(0).Item("Sale_Amt"))
                End If

                ' Ordering by P_Date descending with TOP 1 picks the counter's most recent staff
                ' record.
                Dim comm1 As New SqlCommand("select top 1 (Closing_Amount) as Closing_Amount,Company_Code,Billing_Counter, P_Date from Staff_Master where Billing_Counter=@BillingCounter and Company_Code=@CompanyCode order by P_Date desc", conn1)
                ' A null counter name becomes an empty string, so the query matches counters
                ' stored with an empty name.
                comm1.Parameters.AddWithValue("@BillingCounter", If(GblCounterName, ""))
                comm1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' Clear removes the rows but keeps the columns. Fill then adds the second query's
                ' columns, and row 0 is the closing-amount row.
                dtNew.Clear()
                Using dataadptr As New SqlDataAdapter(comm1)
                    dataadptr.Fill(dtNew)
                End Using
                If dtNew.Rows.Count > 0 Then
                    btnCashCounter.Caption = "Cash Counter Rs." & Convert.ToInt32(dtNew.Rows(0).Item("Closing_Amount"))
                End If


                conn1.Close()
            End Using
        Catch ex As Exception
            ' On any failure the exception is appended to Setting\log.txt and both captions keep
            ' their previous text.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Fill Sale Amt" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Builds a pattern of _InvoiceLength zeros. With length 5, stored value 41 and prefix "S", it
    ''' stores 42 and returns "S00042". Val turns a blank or non-numeric value into 0, so the first
    ''' code ends in 1.
    ''' </summary>
    Public Function GETCODE()
        Dim str As New StringBuilder
        Dim value As Integer
        For i = 1 To _InvoiceLength
            str.Append("0")
        Next

        value = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", value + 1)

        Return _NewSalePrefix & String.Format("{0:" & str.ToString & "}", value + 1)

    End Function

    ''' <summary>
    ''' Advances Park_LastID the same way but returns the bare number: stored 7 gives 8, with no
    ''' prefix or padding.
    ''' </summary>
    Public Function GETCODE_Park()

        Dim str As New StringBuilder

        Dim value As Integer

        For i = 1 To _InvoiceLength

            str.Append("0")

        Next

        value = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID"))

        SetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID", value + 1)
        Return value + 1
    End Function


    Sub New()

        InitializeComponent()

        ' The company row is loaded first, so the numbering functions have a current row to read
        ' through CompanyBindingSource.
        CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
        ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
        Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        ' The DevExpress data source needs the XpoProvider prefix in front of the ordinary SQL
        ' Server connection string.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Queries(0).Parameters(1).Value = True
        SqlDataSource2.Fill()
        lblCounter.Text = GblCounterName

        Dim db As New DataClasses1DataContext
        Dim COL As New Logintable()
        ' Looks for a Logintable row that matches _UserName and has ISManager set. When none is
        ' found, the button is hidden.
        COL = (From i In db.Logintables Where i.id = _UserName And i.ISManager = True Select i).FirstOrDefault()
        If (COL Is Nothing) Then
            Try
                SimpleButton11.Visible = False
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GO Managerment" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item. Any failure, such as a column with no
    ''' summaries, returns the string "None", so callers receive an Object that may be text.
    ''' </summary>
    Public Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Try
            Return (DirectCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem)).SummaryValue
        Catch
            Return "None"
        End Try
    End Function
End Class
