' Builds and emails a sales-return report grouped by item group for one company and date range.
' The constructor loads the designer data source and keeps the dates, send mode and a PDF stream;
' on Shown, Senditnow runs on a worker thread, fills an RTF template's bracketed tags with dates,
' company details and report totals, then hands off to FinalEMAILSend and closes the form. The
' rich-edit control is created in Load, which runs before Shown, so it exists by the time
' Senditnow uses it. Because that control and the grid belong to the UI thread, every access to
' them goes through Invoke.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Public Class frmSalesReturnCategorywiseReport
    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared as Object, so every call on it is late-bound and resolved at run time.
    ''' </summary>
    Dim richcontrol As Object
    Dim publicmode As NotifyMode

    Dim PublicMEM As IO.MemoryStream = Nothing

    Sub Replace(ByVal tag As String, ByVal value As String)
        ' The tag is wrapped in brackets, so "[Cost]" and "[TotCost]" stay separate matches.
        ' Invoke is needed because this runs on the background thread.
        Me.Invoke(New MethodInvoker(Sub() Me.richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub


    Public Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' The relative path resolves against the current directory. Outside email mode no
            ' template is loaded, so the replacements below act on an empty document.
            Me.Invoke(New MethodInvoker(Sub() Me.richcontrol.LoadDocument("EMAIL\Email Sales Return CategoryWise Report.rtf")))
            ' Adds two line breaks after the template text before the tags are filled.
            Me.Invoke(New MethodInvoker(Sub() Me.richcontrol.Document.InsertText(Me.richcontrol.Document.Range.End, vbCrLf + vbCrLf)))
        End If
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Dim Str As String = ""
        Dim strCon As String = ""
        Dim SQLconn As New SqlConnection
        Dim SQLcmd As New SqlCommand

        Dim logopath As String = Application.StartupPath
        logopath = logopath.Replace("\bin\x86\Release", "")
        strCon = GblConectionString
        SQLconn = New SqlConnection(strCon)


        ' The outer query adds up three union branches for each group and computes Profit as Sales
        ' minus totCost. Example: one item costing 10 is returned on two lines (qty 1 and 2) with
        ' taxable value 50. The first branch gives Qty 3 and Sales 50. The second gives Cost 10,
        ' because DISTINCT counts the item once. The third gives totCost 1×10 + 2×10 = 30. Profit
        ' comes out as 20.
        Str &= " select  [Group Name], sum (Qty) as Qty, sum(Cost) as Cost,sum(totCost) AS TotCost, sum(Sales) as Sales, (sum(Sales)-sum(totCost))  as Profit ,CompanyName,Alert_Email"

        Str &= "       from (SELECT [Item Group].[Group Name], SUM([Sale_Invoice_ReturnList].Quantity) AS Qty,0 as Cost,ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales ,"

        Str &= "        ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2)  - (SUM([Sale_Invoice_ReturnList].Quantity) *  0) AS Profit,0 as totCost,Company.CompanyName,Company.Alert_Email"

        Str &= "       FROM  [dbo].[Sale_Invoice_Return]  "

        Str &= "      left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id" & vbTab
        Str &= "       left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]"
        Str &= "      left join Item ON [Sale_Invoice_ReturnList].Item=Item.id" & vbTab
        Str &= "       left join [Item Group] ON Item.[Group]=[Item Group].id" & vbTab

        Str &= "       WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)"
        Str &= "      GROUP BY [Item Group].[Group Name],Company.CompanyName ,Company.Alert_Email"
        Str &= "        union All"
        ' Every branch keeps the column order Group, Qty, Cost, Sales, Profit, totCost, because
        ' UNION ALL matches columns by position and takes its names from the first branch.
        Str &= "       select [Group Name],0 AS Qty,sum(TblSum.Cost) ,0 AS Sales,0 AS Profit ,0 as totCost,CompanyName,Alert_Email from ("
        Str &= "        select  DISTINCT  Item.[Item Name], isnull(Item.Cost,0) as Cost,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email"
        Str &= "        FROM  [dbo].[Sale_Invoice_Return]"
        Str &= "       left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id"
        Str &= "       left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]"
        Str &= "       left join Item ON [Sale_Invoice_ReturnList].Item=Item.id"
        Str &= "       left join [Item Group] ON Item.[Group]=[Item Group].id"
        Str &= "     WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)"
        Str &= vbTab & "       ) as TblSum group by [Group Name]  ,CompanyName,Alert_Email"
        Str &= "         union All"
        Str &= "       select [Group Name],0 AS Qty,0 AS Cost ,0 AS Sales,0 AS Profit ,sum(tt.Qty) as totCost,CompanyName,Alert_Email from ("
        Str &= "        select Item.[Item Name], (isnull([Sale_Invoice_ReturnList].Quantity,0) * isnull(Item.Cost,0))  as Qty,[Item Group].[Group Name],Company.CompanyName,Company.Alert_Email"
        Str &= vbTab & "       FROM  [dbo].[Sale_Invoice_Return]"
        Str &= "       left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id" & vbTab
        Str &= "       left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code]"
        Str &= "        left join Item ON [Sale_Invoice_ReturnList].Item=Item.id"
        Str &= "         left join [Item Group] ON Item.[Group]=[Item Group].id" & vbTab
        Str &= "      WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)  "
        Str &= vbTab & "  ) as tt group by [Group Name],CompanyName,Alert_Email) as Tblmain group by [Group Name],CompanyName,Alert_Email "

        SQLconn.Open()
        Try
            SQLcmd = New SqlCommand(Str, SQLconn)
            SQLcmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            ' The dates are sent as day-only strings, so any time of day on G_date1 and G_date2 is
            ' dropped before the inclusive BETWEEN.
            SQLcmd.Parameters.AddWithValue("@Date1", Me.G_date1.ToString("yyyy-MM-dd"))
            SQLcmd.Parameters.AddWithValue("@Date2", Me.G_date2.ToString("yyyy-MM-dd"))
            Using da As New SqlDataAdapter(SQLcmd)
                da.Fill(dt)
            End Using
        Finally
            SQLconn.Dispose()
        End Try
        Dim totalQty As Double = 0
        Dim totalCost As Double = 0
        Dim totalTotCost As Double = 0
        Dim totalSales As Double = 0
        Dim totalProfit As Double = 0
        If dt.Rows.Count > 0 Then
            totalQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            totalCost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            totalTotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            totalSales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            totalProfit = Convert.ToDouble(dt.Compute("SUM(Profit)", ""))
        End If
        ' The string "0" is converted for a numeric comparison. A zero total puts the text "[Qty
        ' Empty]" in place of the tag.
        Replace("Qty", CStr(IIf(totalQty <> "0", totalQty, "[" + "Qty".ToString + " Empty]")))
        Replace("Cost", CStr(IIf(totalCost <> "0", totalCost, "[" + "Cost".ToString + " Empty]")))
        Replace("TotCost", CStr(IIf(totalTotCost <> "0", totalTotCost, "[" + "TotCost".ToString + " Empty]")))
        Replace("Sales", CStr(IIf(totalSales <> "0", totalSales, "[" + "Sales".ToString + " Empty]")))
        Replace("Profit", CStr(IIf(totalProfit <> "0", totalProfit, "[" + "Profit".ToString + " Empty]")))
        If Mode = NotifyMode.Email Then
            FinalEMAILSend(Me.PublicMEM)
        End If
        ' Runs whether or not the email succeeded, because FinalEMAILSend catches its own errors
        ' and reports them.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))

    End Sub

    Public Sub New(ByVal id As Integer, date1 As Date, date2 As Date, ByVal mode As NotifyMode, ByVal MEM As IO.MemoryStream)
        ' This call is required by the designer.
        Me.InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The parameters are set by position (id, date1, date2), so their order must match the
        ' query definition.
        Me.SQLExpenses.Queries.Item(0).Parameters.Item(0).Value = id
        Me.SQLExpenses.Queries.Item(0).Parameters.Item(1).Value = date1
        Me.SQLExpenses.Queries.Item(0).Parameters.Item(2).Value = date2
        Me.G_date1 = date1
        Me.G_date2 = date2
        ' Filled at once in the constructor, so the data is in place before Shown starts the send.
        Me.SQLExpenses.Fill()
        Me.publicmode = mode
        Me.PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sending runs off the UI thread so the marquee keeps animating; Senditnow then closes the
        ' form through Invoke. A failure is reported on the UI thread and closes the form.
        SendInBackground(Me, Sub() Me.Senditnow(Me.publicmode))
    End Sub

    Private Sub FinalEMAILSend(ByVal MEM As IO.MemoryStream)
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' The grid is read on the UI thread. A value of "0" is treated as "no address on file".
        Dim MY_Email As String = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString

        If MY_Email = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If

        Try
            'From
            Dim loginInfo As New MailAddress(_From, _EmailDisplayName)
            'To
            Dim toInfo As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))

            Using mailMsg As New MailMessage(loginInfo, toInfo)

            ' Adds the sender as a second recipient so they get a copy.
            If _SendInvoiceCopyToMe = True Then
                mailMsg.To.Add(_From)
            End If

            mailMsg.Subject = "Sale Return Category Wise Report: " & _CompayName

            ' The attachment takes its file name from today's date and reads the PDF from the
            ' stream passed to the constructor.
            Dim ATT As New Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)

            mailMsg.Attachments.Add(ATT)

            Dim exporter = New RichEditMailMessageExporter(Me.richcontrol, mailMsg)
            ' Turns the filled rich-edit document into the mail body. It runs through Invoke
            ' because the control belongs to the UI thread.
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

            ' Port 587 together with EnableSsl uses STARTTLS. The Using blocks dispose the client,
            ' and then the message with its attachment.
            Using smtpClient As New SmtpClient(_EmailHost) With {.Port = 587}
            Dim s As String = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
            smtpClient.Credentials = New System.Net.NetworkCredential(_From, s)
            smtpClient.EnableSsl = True
            smtpClient.Send(mailMsg)
            End Using
            End Using

            ' Marks the result as a success. The Catch below sets No and shows the error instead.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As System.Exception

            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The control is never added to Controls; it only holds and renders the template document.
        Me.richcontrol = New RichEditControl()
    End Sub

End Class
