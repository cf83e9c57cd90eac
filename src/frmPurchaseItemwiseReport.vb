' Builds a purchase item-wise report from an RTF template and emails it with a PDF attached. The
' constructor stores the company id, date range, mode and PDF stream, and fills the grid's data
' source. Load creates an off-screen rich edit control. Shown then runs Senditnow in the
' background. Senditnow loads the template, replaces bracketed tags with dates, company details
' and totals from a SQL query, and in email mode hands the document to FinalEMAILSend. Work that
' touches controls is marshalled to the UI thread with Invoke.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting

Public Class frmPurchaseItemwiseReport
    ''' <summary>
    ''' Receives the per-item rows of the report query; its column sums become the Qty, Cost,
    ''' TotCost, Sales and Profit tags.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Defaults to today; the constructor overwrites both with the caller's range before the query
    ''' uses them.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Late-bound rich edit control that holds the template and becomes the mail body; it is
    ''' created in Load and is never added to the form.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As System.IO.MemoryStream = Nothing

    ''' <summary>
    ''' Replaces every whole-word occurrence of the bracketed tag, so tag "Qty" replaces "[Qty]". It
    ''' runs on the UI thread because the control belongs to it.
    ''' </summary>
    Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub

    Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Purchase ItemWise Report.rtf")))
            ' Appends two line breaks after the template text at the document's end.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine & vbNewLine)))
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Dim Qry As String = ""
        Dim ConString As String = ""
        Dim DB As New SqlConnection
        Dim CMD As New SqlCommand
        Dim RefPath As String = Application.StartupPath()
        RefPath = RefPath.Replace("\bin\x86\Release", "")


        ConString = GblConectionString
        DB = New SqlConnection(ConString)
        ' Returns one row per item, group and company for invoices of the company within the
        ' dates. TotCost is quantity times item cost, with a null cost counted as 0. Sales is the
        ' rounded sum of taxable values, and Profit is Sales minus TotCost. For example, quantity
        ' 10, cost 5 and taxable 80 give TotCost 50 and Profit 30.
        Qry = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name], SUM([Purchase Invoice Item List].Quantity) AS Qty, isnull( Item.Cost,0) as Cost, (SUM([Purchase Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS TotCost, ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales , ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2)  - (SUM([Purchase Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email FROM  [dbo].[Purchase Invoice] left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] left join Company ON [Purchase Invoice].[Company Code]=Company.id left join Item ON [Purchase Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email"

        Try
        DB.Open()
        CMD = New SqlCommand(Qry, DB)
        CMD.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Dates are sent as yyyy-MM-dd text, and BETWEEN includes both end dates.
        CMD.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        CMD.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using da As New SqlDataAdapter(CMD)
            da.Fill(dt)
        End Using
        Finally
            ' Runs even when Open or Fill throws, and the exception still propagates to the
            ' background handler.
            CMD.Dispose()
            DB.Dispose()
        End Try

        Dim Qty As Double = 0
        Dim Cost As Double = 0
        Dim TotCost As Double = 0
        Dim Sales As Double = 0
        Dim Profit As Double = 0

        If dt.Rows.Count > 0 Then
            Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If

        ' A zero total becomes visible text such as "[Qty Empty]" instead of "0". The string "0"
        ' is converted to a number for the comparison, and IIf evaluates both branches.
        Replace("Qty", IIf(Qty <> "0", Qty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(Cost <> "0", Cost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(TotCost <> "0", TotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(Sales <> "0", Sales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(Profit <> "0", Profit, "[" & "Profit".ToString & " Empty]"))

        ' The customer name tag is filled from the grid's company-name column, which is read on
        ' the UI thread.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))

        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item; a column with no summary items makes
    ''' the index throw.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return col.Summary(0).SummaryValue
    End Function
    ''' <summary>
    ''' Query parameters are set by position (id, then date1, then date2) and filled before the form
    ''' shows, so the grid has rows when FinalEMAILSend reads the alert email.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM


    End Sub

    Private Sub frmExprensesNotify_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Senditnow runs on a worker thread so the window can show its marquee while the message
        ' is built and sent; it closes the form itself when finished. A failure is reported on the
        ' UI thread and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub
    Sub FinalMAILSend()

    End Sub
    Private Sub FinalEMAILSend(MEM As System.IO.MemoryStream)
        ' Without a network it only shows a message, leaving DialogResult unset.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' An alert email of "0" or an empty one counts as missing, and no mail is sent.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub

        End If

        Try
            Dim SenderEmailAddress As New System.Net.Mail.MailAddress(_From, _EmailDisplayName)
            Dim ReceiverEmailAddress As New System.Net.Mail.MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))
            Using Mail As New System.Net.Mail.MailMessage(SenderEmailAddress, ReceiverEmailAddress)
            ' Adds the sender as a recipient when the copy-to-me setting is on.
            If _SendInvoiceCopyToMe = True Then
                Mail.To.Add(_From)
            End If
            Mail.Subject = "Purchase Item Wise Report: " & _CompayName
            Dim ms As System.IO.Stream = MEM

            ' The attachment is named from today's date in "dd MMM yy" form with a .pdf extension.
            Dim at As New System.Net.Mail.Attachment(ms, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            Mail.Attachments.Add(at)
            ' The exporter writes the rich edit document into the message body; Export reads the
            ' control, so it runs on the UI thread and must finish before Send.
            Dim ex = New RichEditMailMessageExporter(richcontrol, Mail)
            Me.Invoke(New MethodInvoker(Sub() ex.Export()))
            Using SmtpServer As New System.Net.Mail.SmtpClient(_EmailHost)

            ' Port 587 is used with SSL enabled.
            SmtpServer.Port = 587
            Dim xGrPassword As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
            SmtpServer.Credentials = New System.Net.NetworkCredential(_From, xGrPassword)
            SmtpServer.EnableSsl = True

            SmtpServer.Send(Mail)
            End Using
            End Using


            ' OK marks a completed send; the Catch sets No and shows the error.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))

        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))


        End Try
    End Sub
    Private Sub frmExprensesNotify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before Shown, so the control exists when Senditnow starts using it.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
