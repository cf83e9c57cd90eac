' Builds and emails a sales-return item-wise summary for one company and date range. The
' constructor stores the company id, dates, notify mode and PDF stream, and fills the designer
' data source. The Load handler creates the rich-edit control, and the Shown handler then runs
' Senditnow in the background. Senditnow loads the email template, fills its bracketed tags with
' dates, company details and totals from a direct SQL query, and hands off to FinalEMAILSend,
' which attaches the stream as a PDF and sends it over SMTP. UI access goes through Invoke because
' this work runs off the UI thread.
Imports System.Linq
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.DataAccess
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Sql.DataApi
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit.API.Native

Public Class frmSalesReturnItemwiseReport

    ''' <summary>
    ''' Holds the grouped query rows; the template totals are computed from it with
    ''' DataTable.Compute.
    ''' </summary>
    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared without a type, so its members are resolved at run time; it is created in Load,
    ''' which runs before Senditnow is started from Shown.
    ''' </summary>
    Dim richcontrol

    Dim publicmode As NotifyMode
    ''' <summary>
    ''' PDF bytes supplied by the caller and attached unchanged to the email; the stream position is
    ''' not reset here.
    ''' </summary>
    Dim PublicMEM As IO.MemoryStream = Nothing
    ''' <summary>
    ''' Replaces every whole-word occurrence of the bracketed tag, so tag Qty matches [Qty]; the
    ''' call is marshalled to the UI thread because the control belongs to it.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" + tag + "]", value, SearchOptions.WholeWord)))
    End Sub
    Sub Senditnow(Mode As NotifyMode)

        If Mode = NotifyMode.Email Then
            ' Only email mode loads the template; in any other mode the replacements run on
            ' whatever the control already holds, and nothing is sent.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Sales Return ItemWise Report.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine + vbNewLine)))

        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)


        Dim strAC As String = ""
        Dim strclause As String = ""

        Dim mySQlConn As New SqlConnection
        Dim cmd As New SqlCommand

        Dim doc As String = Application.StartupPath().Replace("\bin\x86\Release", "")

        strclause = GblConectionString

        mySQlConn = New SqlConnection(strclause)
        ' Returns one row per item: TotCost is Qty times the item cost (a missing cost counts as
        ' 0), Sales is the rounded taxable value, and Profit is Sales minus TotCost. For Qty 3,
        ' Cost 40 and taxable 150, TotCost is 120 and Profit is 30.
        strAC = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name],"
        strAC += " SUM([Sale_Invoice_ReturnList].Quantity) AS Qty, "
        strAC += " isnull( Item.Cost,0) as Cost,"
        strAC += " (SUM([Sale_Invoice_ReturnList].Quantity) *  isnull( Item.Cost,0)) AS TotCost,"
        strAC += " ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales , "
        strAC += " ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) "
        strAC += " - (SUM([Sale_Invoice_ReturnList].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email      "
        strAC += " FROM [dbo].[Sale_Invoice_Return] "
        strAC += " left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code] "
        strAC += " left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id "
        strAC += " left join Item ON [Sale_Invoice_ReturnList].Item=Item.id "
        strAC += " left join [Item Group] ON Item.[Group]=[Item Group].id "
        ' BETWEEN includes both end dates; the parameters carry only the date part of the range
        ' set in the constructor.
        strAC += " WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) "
        strAC += " GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email "

        Try
        mySQlConn.Open()

        cmd = New SqlCommand(strAC, mySQlConn)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        cmd.Parameters.AddWithValue("@Date1", G_date1.Date)
        cmd.Parameters.AddWithValue("@Date2", G_date2.Date)

        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Finally
            ' The connection and command are released even when opening or filling throws; the
            ' exception still reaches the background caller.
            cmd.Dispose()
            mySQlConn.Dispose()
        End Try

        Dim G_Qty As Double = 0
        Dim G_Cost As Double = 0
        Dim G_TotCost As Double = 0
        Dim G_Sales As Double = 0
        Dim G_Profit As Double = 0

        ' With no rows Compute would return DBNull, so all totals stay 0.
        If dt.Rows.Count > 0 Then
            G_Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            ' Adds unit costs across items, so costs of 40 and 25 give 65.
            G_Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            G_TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            G_Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            G_Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If

        ' A zero total is written as a visible marker such as [Qty Empty] instead of 0.
        Replace("Qty", IIf(G_Qty <> "0", G_Qty, "[" + "Qty".ToString + " Empty]"))
        Replace("Cost", IIf(G_Cost <> "0", G_Cost, "[" + "Cost".ToString + " Empty]"))
        Replace("TotCost", IIf(G_TotCost <> "0", G_TotCost, "[" + "TotCost".ToString + " Empty]"))
        Replace("Sales", IIf(G_Sales <> "0", G_Sales, "[" + "Sales".ToString + " Empty]"))
        Replace("Profit", IIf(G_Profit <> "0", G_Profit, "[" + "Profit".ToString + " Empty]"))

        ' Customer Name comes from the grid bound to the designer source, not from dt, and is read
        ' on the UI thread.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))

        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If

        ' The form closes after the attempt whether or not a mail went out.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))

    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item, so the column must have at least one
    ''' summary.
    ''' </summary>
    Function GetTotal(ByVal col As GridColumn)
        Dim summary As GridSummaryItem = col.Summary(0)
        Return summary.SummaryValue

    End Function
    ''' <summary>
    ''' Parameters 0 to 2 of the first designer query are filled in the order company id, start
    ''' date, end date.
    ''' </summary>
    Sub New(id As Integer, date1 As Date, date2 As Date, mode As NotifyMode, MEM As IO.MemoryStream)

        InitializeComponent()
        ' The designer connection needs the provider prefix in front of the stored connection
        ' string.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()

        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Runs after the window is shown, so the "Sending..." label and marquee are on screen
        ' while the query and SMTP send run off the UI thread. A failure is reported on the UI
        ' thread and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))

    End Sub
    Sub FinalMAILSend()


    End Sub
    Private Sub FinalEMAILSend(MEM As IO.MemoryStream)
        ' With no network the user is told, no send is attempted, and DialogResult is left unset.
        If (My.Computer.Network.IsAvailable = False) Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        ' The recipient is the current grid row's alert email; a value of "0" or an empty one
        ' counts as missing.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If
        Try

            Dim Fromemail As New System.Net.Mail.MailAddress(_From, _EmailDisplayName)
            Dim Toemail As New System.Net.Mail.MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))
            Using Msg As New System.Net.Mail.MailMessage(Fromemail, Toemail)
            ' The sender also gets a copy when that option is on.
            If _SendInvoiceCopyToMe = True Then
                Msg.To.Add(_From)
            End If
            Msg.Subject = "Sale Return Item Wise Report: " + _CompayName
            Dim attachment As System.Net.Mail.Attachment
            ' The attachment is named from today's date in dd MMM yy format.
            attachment = New System.Net.Mail.Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", "application/pdf")
            Msg.Attachments.Add(attachment)
            ' The exporter turns the filled rich-edit document into the message body; it runs on
            ' the UI thread because it reads the control.
            Dim exporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(DirectCast(richcontrol, DevExpress.XtraRichEdit.RichEditControl), Msg)
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))
            Using SMTP As New System.Net.Mail.SmtpClient(_EmailHost)
            ' Uses port 587 with SSL, authenticating as the sender address.
            SMTP.Port = 587
            Dim strPWD As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)

            SMTP.Credentials = New System.Net.NetworkCredential(_From, strPWD)
            SMTP.EnableSsl = True

            SMTP.Send(Msg)
            End Using
            End Using
            ' OK marks a successful send; any exception sets No instead and shows the error on the
            ' UI thread.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))

        End Try

    End Sub
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The control is not added to the form here, so it only holds the document off screen.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
