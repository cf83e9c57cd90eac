' Fills a date-wise purchase summary for one company and emails it, with a PDF attached, using a
' rich-text template. The constructor stores the company id, the date range, the mode and the PDF
' stream, and fills the designer data source. Load creates the rich edit control. Shown then runs
' Senditnow on a worker task. Senditnow loads the template, runs the summary query, sums the rows
' and writes the totals into bracketed tags. It then calls FinalEMAILSend and closes the form.
' Each touch of the form, grid or rich control from the worker is marshalled through Invoke.
Imports System.ComponentModel
Imports System.Net.Mail


Public Class frmPurchaseDatewiseReport
    ''' <summary>
    ''' Receives the per-date rows from the summary query; the totals are computed over every row it
    ''' holds.
    ''' </summary>
    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Late-bound rich edit control. It is created in Load and holds the template whose tags are
    ''' filled and then exported as the mail body.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As System.IO.MemoryStream = Nothing
    ''' <summary>
    ''' Replaces every whole-word "[tag]" with the value, so tag "Qty" targets "[Qty]". The brackets
    ''' keep "[Cost]" from matching inside "[TotCost]". The call goes through Invoke because it runs
    ''' on the worker task.
    ''' </summary>
    Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub

    Sub Senditnow(ByVal Mode As NotifyMode)
        ' Only Email mode loads the template and appends two line breaks after its content; other
        ' modes fill tags in whatever the control already holds.
        If Mode = NotifyMode.Email Then
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Purchase DateWise Report.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        Dim strSearch As String = ""
        Dim connectionString As String = ""
        Dim sqlConnection As New SqlClient.SqlConnection()
        Dim cmd As New SqlClient.SqlCommand
        Application.StartupPath.Replace("\bin\x86\Release", "")
        connectionString = GblConectionString
        sqlConnection = New SqlClient.SqlConnection(connectionString)
        ' The first branch of the UNION ALL sums item values per invoice date and sets TotCost to
        ' 0. The second branch sums quantity times Item.Cost per date and zeroes everything else.
        ' The outer GROUP BY merges the two rows for each date. Profite is then Sales minus
        ' TotCost. For example, taxable values of 1000.456 give a Sales of 1000.46; two units at a
        ' cost of 300 give a TotCost of 600 and a Profite of 400.46.
        strSearch = " select 	[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount,SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax,SUM(TotIGST) as TotIGST ,SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST ,SUM(TotCESS) as TotCESS, " &
                   "  SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales,SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email  " &
                   "  FROM(SELECT  [Invoice Date],Sum([Purchase Invoice Item List].Quantity) AS Qty,Sum([Purchase Invoice Item List].[Total Discount]) AS  TotDisount, " &
                "		Sum([Purchase Invoice Item List].[Taxable Values]) as TotTaxbleValue, 		Sum(ISNULL([Purchase Invoice Item List].[IGST Amt.],0)+ISNULL([Purchase Invoice Item List].[CGST Amt.],0)+ISNULL([Purchase Invoice Item List].[SGST Amt.],0)+ISNULL([Purchase Invoice Item List].[CESS Amt.],0)) AS TotTax,Sum([Purchase Invoice Item List].[IGST Amt.]) AS TotIGST,Sum([Purchase Invoice Item List].[SGST Amt.]) AS TotSGST,Sum([Purchase Invoice Item List].[CGST Amt.]) AS TotCGST " &
                "		,Sum([Purchase Invoice Item List].[CESS Amt.]) AS TotCESS,Sum([Purchase Invoice Item List].[Total Amt.]) AS TotGrandTot,Sum(Cost) AS Cost,0 As TotCost, ROUND( SUM([Purchase Invoice Item List].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email  " &
                "	FROM  [dbo].[Purchase Invoice] 	left join Company ON [Purchase Invoice].[Company Code]=Company.id left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] left join Item ON [Purchase Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) 	GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date]  union All " &
                "	select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost ,0 AS Sales ,CompanyName,Alert_Email FROM (SELECT  [Invoice Date],	0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot, " &
                "		    isnull([Purchase Invoice Item List].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email FROM  [dbo].[Purchase Invoice] 	left join Company ON [Purchase Invoice].[Company Code]=Company.id left join [dbo].[Purchase Invoice Item List] ON [Purchase Invoice].id=[Purchase Invoice Item List].[Invoice Code] left join Item ON [Purchase Invoice Item List].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id   WHERE [Purchase Invoice].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2) 	) As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email ) AS TblMain GROUP BY CompanyName,Alert_Email,[Invoice Date] "
        Using sqlConnection
        sqlConnection.Open()
        cmd = New SqlClient.SqlCommand(strSearch, sqlConnection)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' Both dates are sent as yyyy-MM-dd text, and BETWEEN includes both end dates.
        cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))
        Using SDA As New SqlClient.SqlDataAdapter(cmd)
            SDA.Fill(dt)
        End Using
        End Using
        Dim Dateorder As String = ""
        Dim Qty As Double = 0
        Dim TotTax As Double = 0
        Dim TotDisount As Double = 0
        Dim TotTaxbleValue As Double = 0
        Dim TotIGST As Double = 0
        Dim TotSGST As Double = 0
        Dim TotCGST As Double = 0
        Dim TotCESS As Double = 0
        Dim TotGrandTot As Double = 0
        Dim Cost As Double = 0
        Dim TotCost As Double = 0
        Dim Sales As Double = 0
        Dim Profite As Double = 0
        If dt.Rows.Count > 0 Then
            Qty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            TotTax = Convert.ToDouble(dt.Compute("SUM(TotTax)", ""))
            TotDisount = Convert.ToDouble(dt.Compute("SUM(TotDisount)", ""))

            TotTaxbleValue = Convert.ToDouble(dt.Compute("SUM(TotTaxbleValue)", ""))
            TotIGST = Convert.ToDouble(dt.Compute("SUM(TotIGST)", ""))
            TotSGST = Convert.ToDouble(dt.Compute("SUM(TotSGST)", ""))
            TotCGST = Convert.ToDouble(dt.Compute("SUM(TotCGST)", ""))
            TotCESS = Convert.ToDouble(dt.Compute("SUM(TotCESS)", ""))
            TotGrandTot = Convert.ToDouble(dt.Compute("SUM(TotGrandTot)", ""))

            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profite = Convert.ToDouble(dt.Compute("SUM(Profite)", ""))
        End If
        ' Produces the range text for the [Invoice Date] tag, such as "2024-01-01 To 2024-01-31".
        Dateorder = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")
        Replace("Qty", IIf(Qty <> "0", Qty, 0))
        ' Monetary totals are rounded to two decimals before they go into the template; Qty is
        ' written unrounded.
        Replace("TotTax", IIf(TotTax <> "0", Math.Round(TotTax, 2), 0))
        Replace("TotDisount", IIf(TotDisount <> "0", Math.Round(TotDisount, 2), 0))
        Replace("TotTaxbleValue", IIf(TotTaxbleValue <> "0", Math.Round(TotTaxbleValue, 2), 0))
        Replace("TotIGST", IIf(TotIGST <> "0", Math.Round(TotIGST, 2), 0))
        Replace("TotSGST", IIf(TotSGST <> "0", Math.Round(TotSGST, 2), 0))
        Replace("TotCGST", IIf(TotCGST <> "0", Math.Round(TotCGST, 2), 0))
        Replace("TotCESS", IIf(TotCESS <> "0", Math.Round(TotCESS, 2), 0))
        Replace("TotGrandTot", IIf(TotGrandTot <> "0", Math.Round(TotGrandTot, 2), 0))
        Replace("Cost", IIf(Cost <> "0", Math.Round(Cost, 2), 0))
        Replace("TotCost", IIf(TotCost <> "0", Math.Round(TotCost, 2), 0))
        Replace("Sales", IIf(Sales <> "0", Math.Round(Sales, 2), 0))
        Replace("Profite", IIf(Profite <> "0", Math.Round(Profite, 2), 0))
        Replace("Invoice Date", IIf(Dateorder <> "0", Dateorder, ""))
        ' The customer name is read from the grid's current row on the UI thread, since the grid
        ' belongs to that thread.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))
        ' Only runs after every tag is filled, so the exported mail body carries the final values.
        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If
        ' The form closes in every mode once the send returns. This includes the early exits in
        ' FinalEMAILSend, which leave DialogResult unset.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))

    End Sub
    ''' <summary>
    ''' The id and both dates feed the designer query's parameters in positions 0, 1 and 2 before
    ''' Fill. The dates are also kept for the summary query in Senditnow.
    ''' </summary>
    Public Sub New(id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As System.IO.MemoryStream)
        ' This call is required by the designer.
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = (id)
        SQLExpenses.Queries(0).Parameters(1).Value = (date1)
        SQLExpenses.Queries(0).Parameters(2).Value = (date2)

        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM

    End Sub

    ''' <summary>
    ''' Running the send on a worker task keeps the UI thread free, so the marquee keeps moving
    ''' while the query and the SMTP call run. A failure is reported on the UI thread and closes
    ''' the form.
    ''' </summary>
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub

    ''' <summary>
    ''' Builds and sends the mail on the worker task. It exits with a message when no network is
    ''' available, or when the grid's alert email value is empty or "0". It sets DialogResult to OK
    ''' after a successful send and to No on any exception.
    ''' </summary>
    Private Sub FinalEMAILSend(MEM As System.IO.MemoryStream)
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If
        Try
            Dim from_ As MailAddress = New MailAddress(_From, _EmailDisplayName)
            ' The recipient is the alert email of the grid's current row, fetched on the UI
            ' thread.
            Dim to_ As MailAddress = New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))
            Using mail As MailMessage = New MailMessage(from_, to_)
            ' When the send-copy setting is on, the sender is added as a second To recipient.
            If _SendInvoiceCopyToMe = True Then
                mail.To.Add(_From)
            End If
            mail.Subject = "Purchase Date Wise Report: " & _CompayName

            Dim Data As System.IO.Stream = MEM
            Dim attachment As System.Net.Mail.Attachment
            ' The caller's stream is attached as-is as a PDF. Its file name is today's date in "dd
            ' MMM yy" format followed by ".pdf".
            attachment = New System.Net.Mail.Attachment(Data, Date.Today.ToString("dd MMM yy") & ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)
            mail.Attachments.Add(attachment)
            Dim exporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, mail)
            ' The export copies the filled rich-text document into the message body. It runs on
            ' the UI thread because the control was created there.
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))
            Using smtp As SmtpClient = New SmtpClient(_EmailHost)
            ' SMTP on port 587 with EnableSsl set to true, authenticated as the sender address.
            smtp.Port = 587
            Dim Pwd As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_SMTP_PASSWORD", _EmailPassword)
            smtp.Credentials = New System.Net.NetworkCredential(_From, Pwd)
            smtp.EnableSsl = True
            smtp.Send(mail)
            End Using
            End Using
            Me.Invoke(New MethodInvoker(Sub() DialogResult = DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            DialogResult = DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load runs before Shown, so the control exists before Senditnow starts using it.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl()

    End Sub
End Class
