' Builds a sales-by-item-group report for one company and date range, fills an RTF email template
' with its totals, and mails it with a PDF attachment. The constructor fills the designer data
' source and keeps the dates, mode and PDF stream in fields. Load creates the off-screen rich-text
' control, and Shown hands Senditnow to a background task. Senditnow loads the template in email
' mode, replaces bracketed placeholders through Replace, queries and totals the group rows, then
' calls FinalEMAILSend and closes the form. Every use of the rich-text control, grid or form goes
' through Invoke because that work runs off the UI thread.
Imports System.Data.SqlClient
Imports System.Net.Mail
Public Class frmSalesCategorywiseReport

    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date, G_date2 As Date = Now.Date
    Dim PublicMEM As System.IO.MemoryStream = Nothing

    ''' <summary>
    ''' The three query parameters are set by position, so their order must match the designer
    ''' query; Fill runs here, so the designer data is loaded before the form is shown and Senditnow
    ''' starts.
    ''' </summary>
    Public Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As System.IO.MemoryStream)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        ' These dates drive Senditnow's own query, so the report totals come from that query and
        ' not from SQLExpenses.
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub



    ''' <summary>
    ''' Senditnow runs on a thread-pool task and uses richcontrol, the grid and Close through
    ''' Invoke, on the UI thread. A failure is reported on the UI thread and closes the form.
    ''' </summary>
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim MyAction As Action = Sub() Senditnow(publicmode)
        SendInBackground(Me, MyAction)

    End Sub


    ''' <summary>
    ''' Placeholders are matched with their square brackets, so replacing [Cost] leaves [TotCost]
    ''' untouched whatever the call order; the replace runs on the UI thread because callers run on
    ''' the background task.
    ''' </summary>
    Sub Replace(tag As String, value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub

    ''' <summary>
    ''' Declared with no type, so it is Object and every call on it is late-bound; it must be
    ''' created in Load before Shown starts Senditnow.
    ''' </summary>
    Dim richcontrol
    Sub Senditnow(ByVal Mode As NotifyMode)

        If Mode = NotifyMode.Email Then
            ' Only email mode loads a template and appends two line breaks; in other modes the
            ' control keeps the empty document created in Load.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Sales CategoryWise Report.rtf"))) 'Note this happens to take rtf, but may change in the future
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        End If

        Replace("Today Date", Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)


        Dim sqlConnection As New SqlConnection
        Dim cmd As New SqlCommand
        Dim sSQL As String = ""
        Dim ConnectionString As String = ""


        Application.StartupPath.Replace("\bin\x86\Release", "")
        ConnectionString = GblConectionString
        sqlConnection = New SqlConnection(ConnectionString)


        ' Three UNION ALL branches each fill different columns and put zeros in the rest, and the
        ' outer query sums them so each group gets one row. Branch one gives quantity and rounded
        ' taxable sales, branch two adds each distinct item name and unit cost once, and branch
        ' three sums quantity times unit cost. Example: one item costing 10, sold as 2 and 3 units
        ' for 50 and 80, gives Qty 5, Sales 130, Cost 10, TotCost 50 and Profit 80.
        sSQL = " select  [Group Name], sum (Qty) as Qty, sum(Cost) as Cost,sum(totCost) AS TotCost, sum(Sales) as Sales, (sum(Sales)-sum(totCost))  as Profit ,CompanyName,Alert_Email   from (" &
                    "SELECT [Item Group].[Group Name], SUM([Sale Invoice Item List].Quantity) AS Qty,0 as Cost,ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales , " &
                    " ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2)  - (SUM([Sale Invoice Item List].Quantity) *  0) AS Profit,0 as totCost,Company.CompanyName,Company.Alert_Email FROM " &
                    " [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id " &
                    " left join [Item Group] ON Item.[Group]=[Item Group].id " &
                    " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) " &
                    " GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email  " &
                    "  union All  select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit ,0 as totCost,CompanyName,Alert_Email from (" &
                    " select  DISTINCT  Item.[Item Name], isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email " &
                        "FROM  [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id  left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id " &
                              " left join [Item Group] ON Item.[Group]=[Item Group].id " &
                              " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) ) as TblSum group by [Group Name]  ,CompanyName,Alert_Email " &
                    "  union All " &
                    "select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ,sum(tt.Qty) as totCost,CompanyName,Alert_Email from (" &
                    " select Item.[Item Name], (isnull([Sale Invoice Item List].Quantity,0) * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email " &
                        "FROM  [dbo].[Sale Invoice] left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join " &
                               "Item ON [Sale Invoice Item List].Item=Item.id" &
                               "  left join [Item Group] ON Item.[Group]=[Item Group].id" &
                    " WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) ) as tt group by [Group Name],CompanyName,Alert_Email) as Tblmain group by [Group Name],CompanyName,Alert_Email"

        ' Finally disposes the command and connection even when Open or Fill throws; the exception
        ' itself still leaves Senditnow.
        Try
        sqlConnection.Open()


        cmd = New SqlCommand(sSQL, sqlConnection)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using dp As New SqlDataAdapter(cmd)
            ' dt is a field and is not cleared first, so the filled rows are added to any rows it
            ' already holds.
            dp.Fill(dt)
        End Using
        Finally
            cmd.Dispose()
            sqlConnection.Dispose()
        End Try


        Dim Qty As Double = 0
        Dim Cost As Double = 0
        Dim TotCost As Double = 0
        Dim Sales As Double = 0
        Dim Profit As Double = 0

        ' With no rows, all five totals stay 0 and the placeholders below get the Empty text.
        If dt.Rows.Count > 0 Then

            ' Compute sums each column over every group row with no filter, which gives the
            ' report-wide total.
            Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))

        End If

        ' A zero total becomes the literal text [Qty Empty] instead of 0; the comparison with "0"
        ' converts the string to a number under late binding.
        Replace("Qty", IIf(Qty <> "0", Qty, "[" & "Qty".ToString & " Empty]"))
        Replace("Cost", IIf(Cost <> "0", Cost, "[" & "Cost".ToString & " Empty]"))
        Replace("TotCost", IIf(TotCost <> "0", TotCost, "[" & "TotCost".ToString & " Empty]"))
        Replace("Sales", IIf(Sales <> "0", Sales, "[" & "Sales".ToString & " Empty]"))
        Replace("Profit", IIf(Profit <> "0", Profit, "[" & "Profit".ToString & " Empty]"))

        ' Only email mode sends; the form is closed afterwards in every mode, including when
        ' FinalEMAILSend returns early.
        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If

        Me.Invoke(New MethodInvoker(Sub() Me.Close()))


    End Sub

    Dim publicmode As NotifyMode
    Private Sub FinalEMAILSend(ByVal MEM As System.IO.MemoryStream)
        ' Both early returns in this method leave DialogResult unset.
        If Not My.Computer.Network.IsAvailable Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        ' Alert_Email is read from GridView1 through Invoke because the grid belongs to the UI
        ' thread; a value of "0" or an empty value stops the send.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub

        End If

        Try
            Dim FromMail As New MailAddress(_From, _EmailDisplayName)
            Dim ToMail As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))
            Using message As New MailMessage(FromMail, ToMail)

            ' The sender is added as an extra To recipient, not as a copy.
            If _SendInvoiceCopyToMe = True Then
                message.To.Add(_From)
            End If

            message.Subject = "Sales Category Wise Report: " & _CompayName
            ' Disposing the message at End Using also disposes this attachment and with it the MEM
            ' stream.
            Dim AttachmentByMailPDFReport As Net.Mail.Attachment = New Net.Mail.Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            message.Attachments.Add(AttachmentByMailPDFReport)
            ' The exporter writes the filled rich-text document into the message body; Export runs
            ' on the UI thread because it reads the control.
            Dim exporter As New RichEditMailMessageExporter(TryCast(richcontrol, DevExpress.XtraRichEdit.RichEditControl), message)
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))
            ' Port 587 with EnableSsl set means the connection is upgraded with STARTTLS.
            Using smtp As New SmtpClient(_EmailHost) With {.Port = 587}

            smtp.Credentials = New Net.NetworkCredential(_From, CStr(IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)))

            smtp.EnableSsl = True
            smtp.Send(message)
            End Using
            End Using
            ' OK is set only after Send returns. Any failure from address parsing through Send is
            ' caught below, which sets No and shows the error, so the failure does not reach
            ' Senditnow.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))

        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try

    End Sub


    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Created in code and never added to Controls, so it serves as an off-screen document;
        ' Load runs before Shown, so it exists when Senditnow starts.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl

    End Sub
End Class
