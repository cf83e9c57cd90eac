' Builds an item-wise sales summary for one company over a date range and emails it as a filled-in
' rich-text body with a supplied PDF attached. The constructor configures and fills the grid's
' data source and stores the dates, mode and stream. Load creates the rich-edit control, and Shown
' starts Senditnow off the UI thread. Senditnow fills the template tags, totals the SQL results
' and, in email mode, hands off to FinalEMAILSend before closing the form. Because the work runs
' in the background, every control access is marshalled through Me.Invoke.
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSpellChecker
Public Class frmSalesItemwiseReport
    ''' <summary>
    ''' Receives the rows from the per-item sales query; Senditnow fills it once and totals its
    ''' columns.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Both dates default to today until the constructor overwrites them with the requested range.
    ''' </summary>
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date

    ''' <summary>
    ''' Template placeholders are written as [tag], so Replace("Qty", "12") turns every whole-word
    ''' "[Qty]" into "12"; Invoke is needed because callers run on a background thread.
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub
    ''' <summary>
    ''' Late-bound and created in Load, so it already exists by the time Shown starts the background
    ''' send.
    ''' </summary>
    Dim richcontrol As Object
    Dim publicmode As NotifyMode
    ''' <summary>
    ''' The caller's PDF stream, attached to the mail unchanged.
    ''' </summary>
    Dim PublicMEM As System.IO.MemoryStream = Nothing

    Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' The template path is relative to the working directory; outside email mode no
            ' template is loaded and the tag replacements act on an empty document.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Sales ItemWise Report.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        End If


        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Dim S_SQL As String = ""
        Dim S_Conn As String = ""
        Dim cn As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand

        S_Conn = GblConectionString
        cn = New SqlClient.SqlConnection(S_Conn)

        ' Yields one row per item: Profit is rounded taxable sales minus quantity times cost, with
        ' a missing cost counted as 0. For example, Qty 3, Cost 10 and taxable 45.678 give TotCost
        ' 30, Sales 45.68 and Profit 15.68.
        S_SQL = "SELECT item.[id] as Item_Code,item.[Item Name],[Item Group].[Group Name], SUM([Sale Invoice Item List].Quantity) AS Qty, isnull( Item.Cost,0) as Cost, (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS TotCost, ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales , ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2)  - (SUM([Sale Invoice Item List].Quantity) *  isnull( Item.Cost,0)) AS Profit, Company.CompanyName,Company.Alert_Email FROM  [dbo].[Sale Invoice] left join [dbo].[Sale Invoice Item List] ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Company ON [Sale Invoice].[Company Code]=Company.id left join Item ON [Sale Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id WHERE [Sale Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) GROUP BY item.[id],item.[Item Name] ,Item.Cost,[Item Group].[Group Name], Company.CompanyName,Company.Alert_Email"

        Try
        cn.Open()
        cmd = New SqlClient.SqlCommand(S_SQL, cn)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Dates go in as yyyy-MM-dd text, and BETWEEN includes both end days.
        cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using DA As New SqlClient.SqlDataAdapter(cmd)
            DA.Fill(dt)
        End Using
        Finally
            ' Runs even when Fill throws; the exception itself still reaches the background
            ' caller.
            cmd.Dispose()
            cn.Dispose()
        End Try


        Dim G_Qty As Double = 0
        Dim G_Cost As Double = 0
        Dim G_TotCost As Double = 0
        Dim G_Sales As Double = 0
        Dim G_Profit As Double = 0

        ' Summing an empty table yields DBNull, so this guard keeps every total at 0 when no rows
        ' come back.
        If dt.Rows.Count > 0 Then
            G_Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            ' Adds up the per-item unit costs across rows, not a quantity-weighted cost.
            G_Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            G_TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            G_Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            G_Profit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If


        ' When a total is zero, the tag is replaced with a visible marker such as "[Qty Empty]"
        ' instead of 0.
        Replace("Qty", IIf(G_Qty <> "0", G_Qty, "[" + "Qty".ToString + " Empty" + "]"))
        Replace("Cost", IIf(G_Cost <> "0", G_Cost, "[" + "Cost".ToString + " Empty" + "]"))
        Replace("TotCost", IIf(G_TotCost <> "0", G_TotCost, "[" + "TotCost".ToString + " Empty" + "]"))
        Replace("Sales", IIf(G_Sales <> "0", G_Sales, "[" + "Sales".ToString + " Empty" + "]"))
        Replace("Profit", IIf(G_Profit <> "0", G_Profit, "[" + "Profit".ToString + " Empty" + "]"))
        ' Reads the company name from the focused row of the grid that the constructor filled.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))

        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If

        ' The form closes after the send attempt in either mode.
        Me.Invoke(New MethodInvoker(Sub() Close()))
    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item, so the column needs at least one
    ''' summary.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    Public Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As System.IO.MemoryStream)

        InitializeComponent()
        ' The parameters are set by position (company id, start date, end date), and Fill runs
        ' synchronously so the grid has rows before Shown.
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

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The send runs on a pool thread so the marquee keeps animating while SMTP works. A
        ' failure is reported on the UI thread and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub

    Public Sub FinalMAILSend()

    End Sub
    Private Sub FinalEMAILSend(ByVal MEM As System.IO.MemoryStream)
        ' Returns without setting a DialogResult.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        ' An alert address of "0" or an empty one counts as missing, and no mail is sent.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then

            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
        Else
            Try
                Dim source As New MailAddress(_From, _EmailDisplayName)
                Dim destination As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))
                Using message As New MailMessage(source, destination)
                ' Adds the sender as an extra recipient when copies are requested.
                If _SendInvoiceCopyToMe = True Then
                    message.To.Add(_From)
                End If
                message.Subject = "Sales Item Wise Report: " & _CompayName
                ' The attachment is named after today's date with a .pdf extension.
                Dim att As New Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
                message.Attachments.Add(att)

                'Exports the message into the body (must be after "New MailMessage..." and before "SMTP..." )
                Dim exporter As New RichEditMailMessageExporter(richcontrol, message)
                Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

                'Sends the email
                Using smtp As New SmtpClient(_EmailHost)
                ' Port 587 together with EnableSsl sends through an encrypted SMTP session.
                smtp.Port = 587
                Dim pass As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
                smtp.Credentials = New System.Net.NetworkCredential(_From, pass)
                smtp.EnableSsl = True
                smtp.Send(message)
                End Using
                End Using
                ' OK is set only after Send returns; any failure above sets No instead and reports
                ' the exception.
                Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = System.Windows.Forms.DialogResult.OK))
            Catch ex As Exception
                Me.Invoke(New MethodInvoker(Sub()
                                                Me.DialogResult = System.Windows.Forms.DialogResult.No
                                                ErrorMessage(ex)
                                            End Sub))
            End Try
        End If
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Created here and never added to the form's controls; it serves only as the document the
        ' email body is exported from.
        richcontrol = New RichEditControl
    End Sub
End Class
