' Holds the point-of-sale control's shared state and the startup work it depends on. The
' constructor loads the company's lookup tables and data source, shows the counter name, and hides
' the manager button for users who are not managers. Fill_SaleAmt queries today's company sale
' total and the counter's latest closing cash, then updates two button captions and GblCashAmount.
' GETCODE and GETCODE_Park issue the next sale number and park number by reading and incrementing
' counters on the current Company binding row, so they rely on the constructor having filled that
' table first. Each method appends its failures to Setting\log.txt under the startup folder.
Imports System
Imports System.IO
Imports System.Linq
Imports System.Data
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting.Drawing
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json
Imports OfferProviderJSON
Imports Brasatix_POS
Imports RestSharp
Imports System.ComponentModel
Imports System.Web
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization
Imports DevExpress.XtraBars

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Shared Event EnterKeyPressed As EnterKeyEventHandler
    Dim strarr(1) As String


    Dim CustomerNm As String = ""


    Dim characters As New StringBuilder()
    Dim numbers As New StringBuilder()
    Dim zeroPattern As New StringBuilder()
    ''' <summary>
    ''' invoiceIdPattern is assigned the same StringBuilder object as zeroPattern, so appending
    ''' through either name changes both.
    ''' </summary>
    Dim invoiceIdPattern As StringBuilder = zeroPattern
    Dim Invoice_ID As Int64 = 0
    ''' <summary>
    ''' Removes the release output subfolder from the startup path, so a run from that build folder
    ''' resolves to the project root; any other path is left unchanged.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Copied once when the control is created, so later changes to GblConectionString are not seen
    ''' by the queries in this class.
    ''' </summary>
    Dim con As String = GblConectionString
    ''' <summary>
    ''' Set by Fill_SaleAmt from the counter's latest Closing_Amount, and stays 0 when no staff row
    ''' is found.
    ''' </summary>
    Dim GblCashAmount As Double = 0

    Dim globalchangenames As Boolean = True
    Dim dtDetail As DataTable = New DataTable()
    Dim Gbl_Amount As Double = 0
    Dim GblInvoiceId As Integer = 0
    Dim checkImage As Boolean = True
    Dim lastString As String = ""
    Dim lastString1 As String = ""
    Dim GWeight As Boolean = True
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)
    Dim Gblautodetectweight As Double = 0
    Dim SaveFlag As Boolean = False
    Public Makeselection As Boolean = False
    Dim cropX As Integer = -1
    Dim cropY As Integer = -1
    Public cropDashStyle As DashStyle = DashStyle.DashDot
    Dim cropWidth As Integer = -1
    Dim cropHeight As Integer = -1
    Dim cropWidthP As Integer = -1
    Dim cropHeightP As Integer = -1

    Private Sub Fill_SaleAmt()
        Try
            Dim dt As New DataTable
            Using connection As New SqlConnection(con)
                connection.Open()
                ' Grouping by date and company gives one row with the day's total across all
                ' counters.
                Dim cmd As New SqlCommand("Select Sum([Grand Total]) as Sale_Amt,[Invoice Date],[Company Code] from [dbo].[Sale Invoice] where [Invoice Date] = @InvoiceDate and [Company Code]=@CompanyCode group by [Invoice Date],[Company Code]", connection)
                ' The date is passed as a yyyy-MM-dd string, so only invoices dated today match.
                cmd.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                End Using

                ' Grouping returns no row on a day with no invoices, so the caption then keeps its
                ' previous text.
                If dt.Rows.Count > 0 Then
                    ' Convert.ToInt32 rounds to the nearest whole number and sends halves to the
                    ' even neighbour, for example 1234.5 becomes 1234 and 1235.5 becomes 1236.
                    btnTodaySales.Caption = "Today Sales Rs." & System.Convert.ToInt32(dt.Rows(0)("Sale_Amt"))
                End If

                'Select recent cash availabe for the counter
                Dim cmd1 As New SqlCommand("select top 1 (Closing_Amount) as Closing_Amount,Company_Code,Billing_Counter, P_Date from Staff_Master where Billing_Counter=@Counter and Company_Code=@CompanyCode order by P_Date desc", connection)
                ' A counter name of Nothing is sent as an empty string rather than as a null
                ' parameter.
                cmd1.Parameters.AddWithValue("@Counter", If(GblCounterName, ""))
                cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' Clear drops the sale rows but keeps the table's columns, and the second fill
                ' adds its own columns, so Rows(0) then holds the newest staff row.
                dt.Clear()
                Using sda As New SqlDataAdapter(cmd1)
                    sda.Fill(dt)
                End Using
                If dt.Rows.Count > 0 Then
                    btnCashCounter.Caption = "Cash Counter Rs." & System.Convert.ToInt32(dt.Rows(0)("Closing_Amount"))
                    GblCashAmount = System.Convert.ToDouble(dt.Rows(0)("Closing_Amount"))
                End If
                connection.Close()
            End Using
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Fill Sale Amt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Public Function GETCODE()
        Try
            Dim Sales_Order_No As New StringBuilder()
            ' Builds a mask of _InvoiceLength zeros, which sets the minimum digit count of the
            ' number; a length of 0 or less leaves the mask empty.
            For i = 1 To _InvoiceLength
                Sales_Order_No.Append("0")
            Next

            ' Val reads a missing or non-numeric counter as 0, so numbering then starts at 1.
            Dim Sales_Order_No_Count As Integer = CInt(Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last")))
            ' The incremented value goes back to the bound Company row right away, so the next
            ' call continues from it.
            SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Sales_Order_No_Count + 1)
            Invoice_ID = Sales_Order_No_Count + 1

            ' With _InvoiceLength 5 and a stored counter of 41, the format "{0:00000}" turns 42
            ' into "00042", placed after _NewSalePrefix. Numbers longer than the mask keep all
            ' their digits.
            GETCODE = (_NewSalePrefix & String.Format("{0:" & Sales_Order_No.ToString() & "}", Sales_Order_No_Count + 1))

        Catch ex As Exception
            ' No return value is assigned on this path, so after logging the function returns
            ' Nothing.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GETCODE  FUNCTION " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    Public Function GETCODE_Park()
        Try
            Dim Sales_Order_No As New StringBuilder()
            For i = 1 To _InvoiceLength
                Sales_Order_No.Append("0")
            Next

            Dim Sales_Order_No_Count As Integer = CInt(Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID")))
            SetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID", Sales_Order_No_Count + 1)

            ' Returns the bare incremented number, with no prefix and no zero padding.
            GETCODE_Park = Sales_Order_No_Count + 1

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GETCODE_Park  FUNCTION " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Unlike GETCODE, the error is rethrown after logging, so callers see the failure.
            Throw
        End Try
    End Function

    Public Sub New()

        Try
            ' This call is required by the designer.
            InitializeComponent()
            ' Add any initialization after the InitializeComponent() call.

            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            ' Each table adapter is filled only with the rows for _CompanyCode.
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
            Me.TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
            Me.Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)

            Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)


            ' The XpoProvider prefix tells the DevExpress data source which database provider to
            ' use with the application's connection string.
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource2.Queries(0).Parameters(1).Value = True
            SqlDataSource2.Fill()

            lblCounter.Text = GblCounterName

            Dim db As New DataClasses1DataContext
            Dim user As New Logintable
            ' Looks up a login record whose id equals _UserName and is flagged as manager.
            Dim q = (From i In db.Logintables Where i.id = _UserName And i.ISManager = True Select i).FirstOrDefault

            ' With no matching manager record, SimpleButton11 is hidden; a failure while hiding it
            ' is only logged.
            If q Is Nothing Then
                Try
                    SimpleButton11.Visible = False
                Catch ex As Exception
                    System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GO Managerment" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If


        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS NEW  FUNCTION " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Rethrown after logging, so a failed load stops construction instead of leaving a
            ' half-filled control.
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' Returns the first summary item's value as a Double, or the string "None" when the column has
    ''' no summary or its value cannot be converted.
    ''' </summary>
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Try
            Return Convert.ToDouble(TryCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)

        Catch ex As Exception
            Return "None"
        End Try
    End Function
End Class
