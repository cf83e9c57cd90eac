' Builds an end-of-day closing-balance alert and sends it by SMS or email. The constructor binds
' the form's data source to the given date and company. Load creates the editor. Shown starts
' Senditnow, which fills an RTF template's bracketed tags, queries today's totals per pay type and
' writes a summary into the template. It then hands the text to FinalSMSSend or the rendered
' document to FinalEMAILSend, and closes the form. The recipient's mobile numbers and email
' address are read from the current GridView1 row.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Imports System.Net
Imports System.Runtime.InteropServices
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Web
''' <summary>
''' Loads the day's rows in the constructor, then Shown runs Senditnow on a worker thread, which
''' fills a template, sends it and closes the form. The editor, the grid, the messages and the form
''' itself are used through Invoke, on the UI thread.
''' </summary>
Public Class FrmPosClosingSms
    Dim dt As New DataTable
    ''' <summary>
    ''' Declared without a type, so every editor call is late-bound and resolved at run time; Load
    ''' creates it, which happens before Shown starts any work that uses it.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Private PublicMEM As MemoryStream = Nothing
    Sub New(InvoiceDate As Date, mode As NotifyMode, MEM As MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()
        ' The DevExpress data source expects its provider prefix in front of the plain SQL Server
        ' connection string.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SQLExpenses.Queries(0).Parameters(0).Value = InvoiceDate.ToString("yyyy-MM-dd")
        ' Adds a second query parameter at run time carrying the company code, next to the date
        ' set in parameter 0.
        SQLExpenses.Queries(0).Parameters.Add(New DevExpress.DataAccess.Sql.QueryParameter With {.Name = "Parameter2", .Type = GetType(Integer), .Value = _CompanyCode})
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub Replace(ByVal tag As String, ByVal value As String)
        ' Tags in the template are written as [tag], so "Today Date" matches "[Today Date]". Every
        ' match in the document is replaced, on the UI thread that owns the control.
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Alert Close Balance.rtf")))
            ' Email templates get two trailing line breaks and SMS templates one, before any tag
            ' is filled.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine + vbNewLine)))
        Else
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Alert Closing Balance.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine)))
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))


        Replace("CompanyName", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)


        Dim sql As String = ""
        Dim Connection As String = ""
        'INTIALIZE SQL CONNECTION
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim appPath As String

        Dim filepath1 As String
        appPath = Application.StartupPath()
        filepath1 = appPath.Replace("\bin\x86\Release", "")
        Connection = GblConectionString
        con = New SqlConnection(Connection)

        'INSERTER QUERY
        sql = "  declare @count int   set @count = (select count(cnt.id)  FROM [Sale Invoice] cnt where ([Invoice Date] = @InvoiceDate) and ([Company Code]=@CompanyCode))" _
        & "     declare @countercash float   set @countercash = (SELECT  top 1 isnull([Closing_Amount],0) Closing_Amount FROM [dbo].[Staff_Master] where [Company_Code] =@CompanyCode ORDER BY ID DESC) declare @TotInvoice float set @TotInvoice= (SELECT round(sum([Grand Total]),2) FROM [dbo].[Sale Invoice]  where ([Invoice Date] = @InvoiceDate) and  ([Company Code] =@CompanyCode))" _
        & "        select  @TotInvoice as totinvoice ,@countercash as CounterCash, @count as CountInvoice , sum(tbl.Sum_Amount) as Amount ,tbl.Paytype,tbl.CompanyName,  " & _
        " tbl.Alter_SMS,tbl.Alert_Email,tbl.[Invoice Date]  from (select  a.[Invoice Date],[Company].[Alter_SMS],  " & _
        "  [Company].[Alert_Email], " & _
        "	[Company].[CompanyName], " & _
        "	case when b.PayType is null then 'CASH'       else b.PayType end as Paytype,  " & _
        " case when sum(b.Amount) is null then sum(a.[Grand Total])       else sum(b.Amount) end as Sum_Amount" & _
        " from [Sale Invoice] a " & _
        " left join Payment_Option b on a.[Invoice ID] = b.Invoice_ID " & _
        " inner join [dbo].[Company] [Company]  on ([Company].[id] = a.[Company Code]) where (a.[Invoice Date] = @InvoiceDate) and (a.[Invoice ID] is not null) and (a.[Company Code]=@CompanyCode) " & _
        " group by  b.PayType, [Company].[Alter_SMS], [Company].[Alert_Email],   [Company].[CompanyName], a.[Invoice Date] ) as tbl where (tbl.PayType <> 'LAY OFF') " & _
    " group by tbl.Paytype, tbl.CompanyName, tbl.Alter_SMS, tbl.Alert_Email, tbl.[Invoice Date]"

        'open sql connection
        con.Open()
        cmd = New SqlCommand(sql, con)
        ' Binds the current date, not the date given to the constructor, to @InvoiceDate.
        cmd.Parameters.AddWithValue("@InvoiceDate", Now.Date.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)

        'map sql and data table
        Try
            Using mysqlDataAdapter As SqlDataAdapter = New SqlDataAdapter(cmd)
                mysqlDataAdapter.Fill(dt)
            End Using
        Finally
            cmd.Dispose()
            con.Dispose()
        End Try

        Dim tot As String = ""
        Dim InvoiceDate As Date = Now.Date.ToString("yyyy-MM-dd")
        Dim Countinvoice As Integer = 0
        Dim CounterCash As Double = 0
        Dim TotInvoice As Double = 0

        ' Counter cash is taken from the first row so it heads the summary even before the loop
        ' runs; with no rows it stays 0.
        If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("CounterCash")) Then
            CounterCash = dt.Rows(0)("CounterCash").ToString
        End If
        tot = "Counter Cash = " & CounterCash.ToString & vbCrLf
        ' Builds lines such as "Counter Cash = 500", "CASH = 1200/- ", "CARD = 800/- ". Each row
        ' also overwrites the per-day values, which the query repeats identically on every row.
        For Each row As System.Data.DataRow In dt.Rows
            tot = tot & row("Paytype") & " = " & row("Amount") & "/- " & vbCrLf
            InvoiceDate = row("Invoice Date").ToString
            Countinvoice = row("CountInvoice").ToString
            If Not IsDBNull(row("CounterCash")) Then CounterCash = row("CounterCash").ToString
            TotInvoice = row("totinvoice").ToString
        Next
        ' Compute returns DBNull when dt has no rows, which is mapped to 0. With the rows above,
        ' Grand Tot = 2000.
        Dim sumAmount As Object = dt.Compute("SUM(Amount)", "")
        Dim grandTotal As Double = If(IsDBNull(sumAmount), 0, Convert.ToDouble(sumAmount))
        tot = tot & "Grand Tot = " & grandTotal & vbCrLf & "Tot Invoice = " & Countinvoice & vbCrLf & "Tot Amt =" & TotInvoice

        ' The whole multi-line summary replaces the single [Paytype] tag.
        Replace("Paytype", IIf(tot.ToString() <> "0", tot, "[" + "Paytype".ToString() + " Empty]"))

        Replace("Invoice Date", IIf(InvoiceDate.ToString() <> "0", InvoiceDate, "[" + "Invoice Date".ToString() + " Empty]"))


        ' Any mode other than SMS takes the email path, matching the template choice at the top.
        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Runs after the form is visible and its handle exists, which the Invoke calls inside
        ' Senditnow need.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub


    Private Sub FinalSMSSend()

        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))

            Exit Sub
        End If

        ' The SMS column of the current grid row is read on the UI thread; an empty value stops
        ' sending with a message.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlter_SMS))).ToString() = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Alter Mobile Number not available")))
            Exit Sub
        End If
        Try
            ' Several numbers can be stored comma-separated; each is sent as its own request.
            Dim pNumbers() As String = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlter_SMS))).ToString().Split(","c)
            For Each w As String In pNumbers
                ' Brackets and dashes are stripped, so "(012)345-678" becomes "012345678". The
                ' document's plain text is re-read on the UI thread for each number, and the
                ' returned response is not used.
                MakeWebRequest(w.ToString().Replace("(", "").Replace(")", "").Replace("-", ""), Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text)), _SMSAPI)
            Next
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbNewLine & "1. Mobile number not available" & vbNewLine & "2. SMS API not specified" & vbNewLine & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try

    End Sub

    ''' <summary>
    ''' Fills the &lt;MOBNO&gt; and &lt;MSG&gt; placeholders of the gateway URL template and
    ''' performs a GET. The message is URL-encoded so line breaks and symbols survive in the query
    ''' string.
    ''' </summary>
    Function MakeWebRequest(mobileno As String, message As String, urlTemplate As String) As String
        Dim response As String
        Dim sMobileNo As String = mobileno
        Dim sMessage As String = message
        Dim txt As String = urlTemplate

        txt = txt.Replace("<MOBNO>", sMobileNo)
        txt = txt.Replace("<MSG>", HttpUtility.UrlEncode(sMessage))

        Try
            Dim objWebRequest As HttpWebRequest
            objWebRequest = DirectCast(WebRequest.Create(txt), HttpWebRequest)

            ' Twenty seconds, in milliseconds, per request.
            objWebRequest.Timeout = 20000
            objWebRequest.AllowAutoRedirect = True
            objWebRequest.PreAuthenticate = True
            objWebRequest.KeepAlive = False

            Using objResponse As HttpWebResponse = DirectCast(objWebRequest.GetResponse(), HttpWebResponse)
                Dim objStream As Stream
                objStream = objResponse.GetResponseStream()

                Dim objStreamReader As StreamReader
                objStreamReader = New StreamReader(objStream)

                Using objStreamReader
                    response = objStreamReader.ReadToEnd()

                    objStreamReader.Close()
                End Using
            End Using
        Catch ex As Exception
            ' Failures come back as the exception text instead of being thrown, so one bad number
            ' does not stop the loop in FinalSMSSend.
            response = ex.Message
        End Try

        Return response
    End Function

    Private Sub FinalEMAILSend(MEM As MemoryStream)
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' Both "0" and an empty value in the email column count as no address.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Alter Email address not available.")))
            Exit Sub
        End If


        Try
            ' setup from and to Address
            Dim fromAddress As New MailAddress(_From, _EmailDisplayName)
            ' The grid's email becomes the recipient address and the company name its display
            ' name.
            Dim toAddress As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colCompanyName))))

            'create message
            Using message As New MailMessage(fromAddress, toAddress)
            ' When set, the sender is added as a second recipient.
            If _SendInvoiceCopyToMe = True Then
                message.[To].Add(_From)
            End If
            message.Subject = "Closing Balance: " & _CompayName
            Dim exporter As New RichEditMailMessageExporter(richcontrol, message)
            ' The exporter writes the editor's formatted content into the message body; it touches
            ' the control, so it runs on the UI thread.
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))
            Using SmtpMail As New SmtpClient(_EmailHost)

            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
            SmtpMail.Port = 587
            Dim Encpass As String = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
            SmtpMail.Credentials = New System.Net.NetworkCredential(_From, Encpass)
            SmtpMail.EnableSsl = True
            SmtpMail.Send(message)
            End Using
            End Using
            ' OK is set only after Send returns; any failure sets No. Senditnow closes the form in
            ' both cases.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try

    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Created in code and never added to Controls, so it serves only as an off-screen document
        ' for loading, replacing and exporting.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl()
    End Sub
End Class
