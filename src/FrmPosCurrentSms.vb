' Builds a current-balance alert from today's sales and sends it as SMS or email from a form that
' shows no data entry. The constructor fills SQLExpenses and stores the mode and stream, Load
' creates the rich-text control, and Shown runs Senditnow on a worker thread. Senditnow fills an
' RTF template's bracketed tags, queries per-pay-type totals into dt, and hands the text to
' FinalSMSSend or FinalEMAILSend. Each touch of the controls goes through Me.Invoke because the
' work runs off the UI thread, and the form closes itself when sending ends.
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Windows.Forms
Imports System.IO.File
Imports DevExpress.Office.Export
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.Utils.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports System.Net.Mail
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraSpellChecker.Forms
Imports System.Data.SqlClient

Public Class FrmPosCurrentSms

    ''' <summary>
    ''' Marks in the template are written as "[tag]", so "Today Date" matches the text "[Today
    ''' Date]". Every match in the loaded document is replaced.
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" + tag + "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub

    Dim dt As New DataTable
    ''' <summary>
    ''' Created in the Load handler, which runs before Shown starts the worker that loads templates
    ''' into it.
    ''' </summary>
    Dim richcontrol
    Private publicmode As NotifyMode
    Private PublicMEM As System.IO.MemoryStream = Nothing

    ''' <summary>
    ''' Runs on a worker thread and must follow Load, since it uses richcontrol. The template's file
    ''' path is relative.
    ''' </summary>
    Sub Senditnow(Mode As NotifyMode)

        If Mode = NotifyMode.Email Then
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Alert Current Balance.rtf")))
            ' Email templates get two trailing line breaks and SMS templates one, before any tag
            ' is replaced.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine & vbNewLine)))
        Else
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Alert Current Balance.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine)))
        End If


        Replace("Today Date", Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("CompanyName", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Dim Qry As String = ""
        Dim conStr As String = ""


        Dim cn As New SqlConnection
        Dim cmd As New SqlCommand

        Dim spath As String = Application.StartupPath
        spath = spath.Replace("\bin\x86\Release", "")
        conStr = GblConectionString
        cn = New SqlConnection(conStr)
        ' @count and @TotInvoice cover today's invoices for the company, and @countercash is
        ' Closing_Amount of its highest-ID Staff_Master row. These scalars repeat on every result
        ' row. Invoices with no Payment_Option row count as CASH at their Grand Total, and LAY OFF
        ' rows are dropped.
        Qry = "  declare @count int " & _
  "  set @count = (select count(cnt.id) " & _
  " FROM [Sale Invoice] cnt where ([Invoice Date] = @InvoiceDate) and ([Company Code]=@CompanyCode))    " & _
  " declare @countercash float " & _
  "  set @countercash = (SELECT  top 1 isnull([Closing_Amount],0) Closing_Amount FROM [dbo].[Staff_Master] where [Company_Code] =@CompanyCode ORDER BY ID DESC)" & _
  " declare @TotInvoice float" & _
  " set @TotInvoice= (SELECT round(sum([Grand Total]),2) FROM [dbo].[Sale Invoice]  where ([Invoice Date] = @InvoiceDate) and  ([Company Code] =@CompanyCode))    " & _
  "   " & _
  " select  @TotInvoice as totinvoice ,@countercash as CounterCash, @count as CountInvoice , sum(tbl.Sum_Amount) as Amount ,tbl.Paytype,tbl.CompanyName,   tbl.Alter_SMS,tbl.Alert_Email,tbl.[Invoice Date] " & _
  " from (select  a.[Invoice Date],[Company].[Alter_SMS],    [Company].[Alert_Email], " & vbTab & _
  "[Company].[CompanyName], " & vbTab & _
  "case when b.PayType is null then 'CASH'      " & _
  " else b.PayType end as Paytype,  " & _
  " case when sum(b.Amount) is null then sum(a.[Grand Total])      " & _
  " else sum(b.Amount) end as Sum_Amount" & _
  " from [Sale Invoice] a " & _
  " left join Payment_Option b on a.[Invoice ID] = b.Invoice_ID " & _
  " inner join [dbo].[Company] [Company] " & _
  " on ([Company].[id] = a.[Company Code])" & _
  " where (a.[Invoice Date] = @InvoiceDate) and (a.[Invoice ID] is not null) and (a.[Company Code]=@CompanyCode)" & _
  " group by  b.PayType, [Company].[Alter_SMS], [Company].[Alert_Email],  " & _
  " [Company].[CompanyName], a.[Invoice Date]" & _
  " ) as tbl " & _
  " where (tbl.PayType <> 'LAY OFF') " & _
  " group by tbl.Paytype, tbl.CompanyName, tbl.Alter_SMS, tbl.Alert_Email, tbl.[Invoice Date]"


        cn.Open()
        Try
            cmd = New SqlCommand(Qry, cn)
            ' Uses today's date, not the InvoiceDate passed to the constructor, which only drives
            ' SQLExpenses.
            cmd.Parameters.AddWithValue("@InvoiceDate", Now.Date.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            Using dataAdapter As New SqlDataAdapter(cmd)
                ' dt is a field, so Fill adds to any rows already in it. Each form runs Senditnow
                ' once.
                dataAdapter.Fill(dt)
            End Using
        Finally
            cn.Close()
        End Try


        Dim description As String = ""
        Dim TotalAmt As Double = 0

        ' Holds today's date if no rows come back. Otherwise the loop sets it from each row's
        ' Invoice Date string.
        Dim invoicede As Date = Now.Date.ToString("yyyy-MM-dd")
        Dim totinvoice As Integer = 0
        Dim CounterCash As Double = 0
        Dim totinvoicecash As Double = 0
        If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("CounterCash")) Then
            CounterCash = dt.Rows(0)("CounterCash").ToString
        End If
        description = "Counter Cash = " & CounterCash.ToString & vbCrLf

        ' Example: one invoice paid CARD 300 and CASH 200 plus one with no payment rows and total
        ' 150 gives "CASH = 350/-" and "CARD = 300/-" lines. Grand Total comes to 650.
        For Each dr As DataRow In dt.Rows
            description = description & dr("Paytype") & " = " & dr("Amount") & "/- " & vbCrLf
            invoicede = dr("Invoice Date").ToString
            totinvoice = dr("CountInvoice").ToString
            If Not IsDBNull(dr("CounterCash")) Then CounterCash = dr("CounterCash").ToString
            totinvoicecash = dr("totinvoice").ToString
        Next

        ' SUM over no rows gives DBNull, which leaves TotalAmt at 0.
        Dim sumAmount As Object = dt.Compute("SUM(Amount)", "")
        If Not IsDBNull(sumAmount) Then TotalAmt = Convert.ToDouble(sumAmount)
        description = description & "Grand Total =  " & TotalAmt & vbCrLf & "Tot Invoice = " & totinvoice & vbCrLf & "Tot Amt =" & totinvoicecash

        Replace("Paytype", IIf(description.ToString <> "0", description, "[" & "Paytype".ToString & " Empty]"))
        Replace("Invoice Date", IIf(invoicede.ToString <> "0", invoicede, "[" & "Invoice Date".ToString & " Empty]"))


        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If

        ' The form closes after either send path, whatever its outcome.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))


    End Sub
    ''' <summary>
    ''' SQLExpenses is filled here, on the UI thread, with the date as "yyyy-MM-dd" and the company
    ''' code as an added Parameter2. The send methods later read the alert addresses and company
    ''' name from GridView1.
    ''' </summary>
    Public Sub New(InvoiceDate As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)
        InitializeComponent()
        ' The "XpoProvider=MSSqlServer;" prefix selects the SQL Server provider for the DevExpress
        ' data source.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = InvoiceDate.ToString("yyyy-MM-dd")
        SQLExpenses.Queries(0).Parameters.Add(New DevExpress.DataAccess.Sql.QueryParameter With {.Name = "Parameter2", .Type = GetType(Integer), .Value = _CompanyCode})
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Failures inside Senditnow surface in the continuation, which runs on the UI context. It
        ' shows the base exception and closes the form unless the form is already disposed.
        Task.Run(Sub()
                     Senditnow(publicmode)
                 End Sub).ContinueWith(Sub(t)
                                           If t.IsFaulted AndAlso Not IsDisposed Then
                                               ErrorMessage(t.Exception.GetBaseException())
                                               Me.Close()
                                           End If
                                       End Sub, TaskScheduler.FromCurrentSynchronizationContext())
    End Sub

#Region "SMS Send"
    Private Sub FinalSMSSend()

        ' Only a local network check, done before anything is sent.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlter_SMS))).ToString = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Alter Mobile Number not available")))
            Exit Sub
        End If

        Try
            ' The numbers are comma-separated. "(987) 654-3210" becomes "987 6543210", because
            ' brackets and hyphens are removed but spaces stay.
            Dim strArray() As String = CStr(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlter_SMS)))).Split(",")
            For Each SingleStr In strArray
                ' Each number gets the document's plain text, so template formatting is lost.
                MakeWebRequest(SingleStr.ToString().Replace("(", "").Replace(")", "").Replace("-", ""), Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text)), _SMSAPI)
            Next

        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbNewLine & "1. Mobile number not available" & vbNewLine & "2. SMS API not specified" & vbNewLine & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Sub

    ''' <summary>
    ''' Fills the &lt;MOBNO&gt; and &lt;MSG&gt; placeholders of the URL template; only the message
    ''' is URL-encoded. A GET follows redirects and waits up to 20 seconds.
    ''' </summary>
    Public Function MakeWebRequest(ByVal mobileno As String, ByVal message As String, urlTemplate As String) As String
        Dim apiUrl As String = urlTemplate
        apiUrl = apiUrl.Replace("<MOBNO>", mobileno) 'Add mobile number here
        apiUrl = apiUrl.Replace("<MSG>", HttpUtility.UrlEncode(message)) 'add message here
        Try
            Dim req As HttpWebRequest = CType(WebRequest.Create(apiUrl), HttpWebRequest)
            req.Timeout = 20000
            req.AllowAutoRedirect = True
            req.PreAuthenticate = True
            req.KeepAlive = False

            Using res As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
                Dim stream As Stream = res.GetResponseStream()
                Using sr As StreamReader = New StreamReader(stream)

                    Dim msgstaus As String = sr.ReadToEnd()
                    sr.Close()



                    Return msgstaus
                End Using
            End Using
        Catch ex As Exception
            ' Failures come back as text instead of exceptions, so the caller's Catch does not see
            ' request errors.
            Return ex.Message
        End Try
    End Function
#End Region
#Region "Email Send"
    Private Sub FinalEMAILSend(ByVal MEM As System.IO.MemoryStream)

        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' An Alert_Email value of "0" or an empty one counts as no address.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Alter Email address not available.")))
            Exit Sub
        End If


        Try
            ' _From is both the sender and the SMTP login user.
            Dim _fromAddress As New MailAddress(_From, _EmailDisplayName)
            ' The address comes from the Alert_Email grid value, with the company name as display
            ' name.
            Dim _to As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colCompanyName))))
            Using _message As New MailMessage(_fromAddress, _to)
                If _SendInvoiceCopyToMe = True Then
                    _message.To.Add(_From)
                End If
                _message.Subject = "Current Balance: " + _CompayName

                'Add HTML message
                Dim exporter As New RichEditMailMessageExporter(richcontrol, _message)
                ' Runs on the UI thread because it reads the rich-text control.
                Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

                Using _smtp As New SmtpClient(_EmailHost)
                    ' Port 587 with EnableSsl set below gives an encrypted SMTP session.
                    _smtp.Port = 587

                    Dim passwordDecrypt As String = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)

                    _smtp.Credentials = New System.Net.NetworkCredential(_From, passwordDecrypt)
                    _smtp.EnableSsl = True


                    _smtp.Send(_message)
                    ' OK marks a sent message and No a failure. Senditnow still closes the form
                    ' after either.
                    Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = DialogResult.OK))
                End Using
            End Using

        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try

    End Sub


#End Region
    ''' <summary>
    ''' Only creates the editor. Any document text comes from the templates Senditnow loads.
    ''' </summary>
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
