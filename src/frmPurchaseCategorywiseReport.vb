' Builds a purchase summary for one company over a date range, grouped by item group. It fills
' bracketed tags in an RTF email template with dates, company details and the totals, then mails
' the document with a PDF stream attached. The constructor stores the dates, mode and stream and
' fills the SQLExpenses source. The Shown handler runs Senditnow, which loads the template,
' replaces tags, queries and totals the figures, calls FinalEMAILSend in email mode and closes the
' form. The recipient address comes from GridView1, and the editor, grid and form are reached only
' through Invoke.
Imports System.IO
Imports System.Net.Mail
Imports System.Data
Imports System.Data.SqlClient
Imports System.Net
Imports DevExpress.XtraEditors
Public Class frmPurchaseCategorywiseReport

    ''' <summary>
    ''' Filled once by Senditnow; the totals below are computed over every row it holds.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Defaults to today until the constructor overwrites both bounds with the requested range.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared as Object, so every call on it is late bound; it is created in the Load handler,
    ''' before Shown starts the sending work.
    ''' </summary>
    Dim richcontrol As Object
    ''' <summary>
    ''' Wraps the tag in square brackets, so a template marker looks like [Company Name]; the
    ''' replacement runs on the UI thread because callers are on a worker.
    ''' </summary>
    Sub Replace(tag As String, value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub


    Public Sub Senditnow(Mode As NotifyMode)

        If Mode = NotifyMode.Email Then
            ' The template path is relative, so it resolves against the process working directory;
            ' in other modes the tags are replaced in the empty control created at Load.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Purchase CategoryWise Report.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        End If
        ' Dates use a two-digit day, abbreviated month name and four-digit year.
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Dim Query As String = ""
        Dim connString As String = ""

        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        Dim appPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        connString = GblConectionString
        connection = New SqlConnection(connString)
        ' Three grouped subqueries are joined by UNION ALL and summed again per group, company and
        ' email. The first gives quantity and taxable value (as Sales); the second sums Cost over
        ' distinct item and cost rows; the third sums quantity times item cost as totCost. Profit
        ' is Sales minus TotCost. Example: 10 units, taxable 500, item cost 30 give Qty 10, Sales
        ' 500, Cost 30, TotCost 300, Profit 200.
        Query = " select  [Group Name], sum (Qty) " & _
                "as Qty, sum(Cost) as Cost,sum(totCost) AS TotCost, sum(Sales) as Sales, (sum(Sales)-sum(totCost)) " & _
                " as Profit ,CompanyName,Alert_Email   from (SELECT [Item Group].[Group Name], SUM([Purchase Invoice Item List].Quantity) AS Qty,0 as Cost," & _
                "ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales , " & _
                " ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2)  - (SUM([Purchase Invoice Item List].Quantity) *  0) AS Profit,0 as totCost,Company.CompanyName,Company.Alert_Email FROM  [dbo].[Purchase Invoice] left join Company " & _
                "ON [Purchase Invoice].[Company Code]=Company.id " & _
                "left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
                "left join Item ON [Purchase Invoice Item List].Item=Item.id  left join [Item Group] ON Item.[Group]=[Item Group].id " & _
                " WHERE [Purchase Invoice].[Company Code]=@CompanyCode" & _
                " and ([Invoice Date] between @Date1 and @Date2) " & _
                " GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email  " & _
                "  union All " & _
                " select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit ,0 as totCost,CompanyName,Alert_Email from ( " & _
                "select  DISTINCT  Item.[Item Name]," & _
                " isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email FROM  [dbo].[Purchase Invoice] left join Company " & _
                "ON [Purchase Invoice].[Company Code]=Company.id  left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
                "left join Item ON [Purchase Invoice Item List].Item=Item.id  left join [Item Group] ON Item.[Group]=[Item Group].id " & _
                " WHERE [Purchase Invoice].[Company Code]=@CompanyCode" & _
                " and ([Invoice Date] between @Date1 and @Date2) " & _
                ") as TblSum group by [Group Name]  ,CompanyName,Alert_Email " & _
                 "  union All" & _
                 " select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ,sum(tt.Qty) as totCost,CompanyName,Alert_Email" & _
                 " from (" & _
                 " select Item.[Item Name], (isnull([Purchase Invoice Item List].Quantity,0) * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email FROM  [dbo].[Purchase Invoice] left join Company " & _
                "ON [Purchase Invoice].[Company Code]=Company.id " & _
                "left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] " & _
                "left join Item ON [Purchase Invoice Item List].Item=Item.id  left join [Item Group] ON Item.[Group]=[Item Group].id" & _
                " WHERE [Purchase Invoice].[Company Code]=@CompanyCode" & _
                " and ([Invoice Date] between @Date1 and @Date2) " & _
                ") as tt" & _
                 " group by [Group Name],CompanyName,Alert_Email) as Tblmain group by [Group Name],CompanyName,Alert_Email"


        ' Finally disposes the connection even when Fill throws; the exception still leaves
        ' Senditnow, so the form is not closed from here.
        Try
        connection.Open()
        Dim com As New SqlCommand(Query, connection)
        com.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Only the Date part of each bound is passed to the BETWEEN filter.
        com.Parameters.AddWithValue("@Date1", G_date1.Date)
        com.Parameters.AddWithValue("@Date2", G_date2.Date)
        Using adapter As New SqlDataAdapter(com)

            adapter.Fill(dt)
        End Using
        Finally
            connection.Dispose()
        End Try
        Dim _qtyTotal As Double = 0.0
        Dim _costTotal As Double = 0.0
        Dim _costtotalTotal As Double = 0.0
        Dim _salesTotal As Double = 0.0
        Dim _profitTotal As Double = 0.0

        If dt.Rows.Count > 0 Then
            _qtyTotal = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            _costTotal = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            _costtotalTotal = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            _salesTotal = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            _profitTotal = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If

        ' A zero total writes the text [Qty Empty] in place of the tag. [Cost] is not a substring
        ' of [TotCost], so the two tags do not clash.
        Replace("Qty", IIf(_qtyTotal <> "0", _qtyTotal, "[" + "Qty".ToString + " Empty]"))
        Replace("Cost", IIf(_costTotal <> "0", _costTotal, "[" + "Cost".ToString + " Empty]"))
        Replace("TotCost", IIf(_costtotalTotal <> "0", _costtotalTotal, "[" + "TotCost".ToString + " Empty]"))
        Replace("Sales", IIf(_salesTotal <> "0", _salesTotal, "[" + "Sales".ToString + " Empty]"))
        Replace("Profit", IIf(_profitTotal <> "0", _profitTotal, "[" + "Profit".ToString + " Empty]"))
        If Mode = NotifyMode.Email Then
            ' PublicMEM is the stream handed to the constructor.
            FinalEMAILSend(PublicMEM)
        End If
        ' Closes the form after the attempt whether or not the mail went out; FinalEMAILSend has
        ' already set DialogResult where it got that far.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))


    End Sub
    ''' <summary>
    ''' Query parameters are set by position (company id, start date, end date), and
    ''' SQLExpenses.Fill runs synchronously before the form is shown.
    ''' </summary>
    Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)
        ' This call is required by the designer.
        InitializeComponent()

        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2

        G_date1 = date1
        G_date2 = date2

        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stored by the constructor and read by the Shown handler to choose the mode.
    ''' </summary>
    Dim publicmode As NotifyMode
    Private Sub frmExprensesNotify_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Sending runs on a worker thread so the form can paint its progress bar; the worker reaches
        ' the editor, the grid and the form through Invoke. A failure is reported on the UI thread
        ' and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub


    Dim PublicMEM As IO.MemoryStream = Nothing
    Private Sub FinalEMAILSend(MEM As IO.MemoryStream)

        ' Leaves DialogResult unchanged and only shows a message.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        ' An alert email that reads "0" or is empty counts as missing, and nothing is sent.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If

        Try

            Dim toAddress As Net.Mail.MailAddress
            Dim From As New Net.Mail.MailAddress(_From, _EmailDisplayName)
            ' MailAddress throws on a malformed address, which the Catch below reports.
            toAddress = New Net.Mail.MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))

            Using msg As New Net.Mail.MailMessage(From, toAddress)

            ' Adds the sender as a second recipient when the copy-to-me setting is on.
            If _SendInvoiceCopyToMe = True Then msg.To.Add(_From)

            msg.Subject = "Purchase Category Wise Report: " & _CompayName

            ' The attachment is named after today's date with a .pdf extension.
            Dim file As String = Today.ToString("dd MMM yy") & ".pdf"
            Dim attachment As Attachment = New Attachment(MEM, file, "application/pdf")
            msg.Attachments.Add(attachment)
            ' The exporter writes the filled rich edit document into the message body; Export runs
            ' on the UI thread, which owns the control.
            Dim exporter As New RichEditMailMessageExporter(richcontrol, msg)
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))
            Using client As New Net.Mail.SmtpClient(_EmailHost)
            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
            client.Port = 587
            Dim _Password As String = IIf(_EmailPassword = "123%Hidden%123", "SMTP_PASSWORD_PLACEHOLDER", _EmailPassword)
            client.Credentials = New System.Net.NetworkCredential(_From, _Password)
            client.EnableSsl = True
            client.Send(msg)
            End Using
            End Using
            ' OK marks success; the Catch sets No and shows the error on the UI thread.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub

    Private Sub frmExprensesNotify_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The control is never added to the form's Controls, so it lives off-screen and serves
        ' only to build the email body.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
