' Builds a date-range summary of one company's sales returns, fills it into a rich-text email
' template and, in email mode, mails it with a PDF attached. The constructor stores the company id
' and date range, fills the SQLExpenses grid source, and keeps the notify mode and PDF stream.
' Load creates the rich-text control, and Shown then runs Senditnow off the UI thread. Senditnow
' queries the totals, replaces the template's bracketed placeholders, calls FinalEMAILSend in
' email mode and closes the form. Every touch of the rich-text control or the grid goes through
' Me.Invoke, because the send runs on a background thread.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Public Class frmSalesReturnDatewiseReport

    Sub New(ByVal id As Integer, ByVal date1 As Date, date2 As Date, ByVal mode As NotifyMode, ByVal MEM As IO.MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()


        ' The grid's data source needs the XpoProvider prefix ahead of the stored SQL Server
        ' connection string.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position: 0 is the company id, 1 the start date and 2 the end
        ' date, so they must follow the query's parameter order.
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Queries(0).Parameters(1).Value = date1
        SQLExpenses.Queries(0).Parameters(2).Value = date2

        ' The range is kept in fields because Senditnow reruns its own query with it and prints it
        ' in the Invoice Date placeholder.
        G_date1 = date1
        G_date2 = date2
        SQLExpenses.Fill()

        publicmode = mode
        PublicMEM = MEM

    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' The send runs off the UI thread so the "Sending..." form keeps painting. A failure is
        ' reported on the UI thread and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))

    End Sub

    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared without a type, so its members bind late. It is created in Load, which runs before
    ''' Shown starts the send.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As IO.MemoryStream = Nothing
    ''' <summary>
    ''' Swaps every whole-word match of the bracketed tag, so Replace("Qty", "12") turns [Qty] into
    ''' 12. It marshals to the UI thread so the background send can call it.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub

    Public Sub Senditnow(Mode As NotifyMode)

        If Mode = NotifyMode.Email Then
            ' The template path is relative to the working directory. In other modes nothing is
            ' loaded, so the replacements act on the control's empty document.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Sales Return DateWise Report.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        End If

        ' These dates are taken from the clock at send time, not from the report range.
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))

        ' Company details come from shared globals, not from the query below.
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)


        Dim strsql As String = ""
        Dim strConn As String = ""
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim str As String = Application.StartupPath.Replace("\bin\x86\Release", "")


        strConn = GblConectionString


        con = New SqlConnection(strConn)

        ' Each branch is grouped per date. The first branch sums the line amounts and sets TotCost
        ' to 0. The second sums Quantity times Item.Cost into TotCost and sets Sales to 0. The
        ' outer query merges both rows of each date and computes profit. Example: Sales 500 with
        ' TotCost 0, plus Sales 0 with TotCost 300, gives Profite 200.
        strsql = "  select 	[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount,SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax,SUM(TotIGST) as TotIGST ,SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST ,SUM(TotCESS) as TotCESS,     SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales,SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email      FROM(SELECT  [Invoice Date],Sum([Sale_Invoice_ReturnList].Quantity) AS Qty,Sum([Sale_Invoice_ReturnList].[Total Discount]) AS  TotDisount,   		Sum([Sale_Invoice_ReturnList].[Taxable Values]) as TotTaxbleValue,   		Sum(ISNULL([Sale_Invoice_ReturnList].[IGST Amt.],0)+ISNULL([Sale_Invoice_ReturnList].[CGST Amt.],0)+ISNULL([Sale_Invoice_ReturnList].[SGST Amt.],0)+ISNULL([Sale_Invoice_ReturnList].[CESS Amt.],0)) AS TotTax,Sum([Sale_Invoice_ReturnList].[IGST Amt.]) AS TotIGST,Sum([Sale_Invoice_ReturnList].[SGST Amt.]) AS TotSGST,Sum([Sale_Invoice_ReturnList].[CGST Amt.]) AS TotCGST   		,Sum([Sale_Invoice_ReturnList].[CESS Amt.]) AS TotCESS,Sum([Sale_Invoice_ReturnList].[Total Amt.]) AS TotGrandTot,Sum(Cost) AS Cost,0 As TotCost, ROUND( SUM([Sale_Invoice_ReturnList].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email    	FROM  [dbo].[Sale_Invoice_Return]   	left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code] left join Item ON [Sale_Invoice_ReturnList].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id    WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)    	GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date]     union All   	select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost ,0 AS Sales ,CompanyName,Alert_Email FROM (SELECT  [Invoice Date],	0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,   		    isnull([Sale_Invoice_ReturnList].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email FROM  [dbo].[Sale_Invoice_Return]   	left join Company ON [Sale_Invoice_Return].[Company Code]=Company.id left join [dbo].[Sale_Invoice_ReturnList] ON [Sale_Invoice_Return].id=[Sale_Invoice_ReturnList].[Invoice Code] left join Item ON [Sale_Invoice_ReturnList].Item=Item.id left join [Item Group] ON Item.[Group]=[Item Group].id    WHERE [Sale_Invoice_Return].[Company Code]=@CompanyCode and ([Invoice Date] between @Date1 and @Date2)   	) As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email ) AS TblMain GROUP BY CompanyName,Alert_Email,[Invoice Date] "

        Try
            con.Open()


            cmd = New SqlCommand(strsql, con)
            cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            ' Dates go in as yyyy-MM-dd text, and BETWEEN includes both end dates.
            cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))

            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)

            End Using
        Finally
            ' The command and connection are disposed even when the query throws. The exception
            ' still leaves Senditnow, so SendInBackground's failure path reports it.
            cmd.Dispose()
            con.Dispose()
        End Try

        Dim Insp As String = ""

        Dim QtyTot_ As Double = 0.0
        Dim TaxTot_ As Double = 0.0
        Dim DisTot_ As Double = 0.0
        Dim TaxbleTot_ As Double = 0.0
        Dim IGSTTot_ As Double = 0.0
        Dim SGSTTot_ As Double = 0.0
        Dim CGSTTot_ As Double = 0.0
        Dim CESSTot_ As Double = 0.0
        Dim GrandTot_ As Double = 0.0
        Dim TotCost As Double = 0.0
        Dim CostTot_ As Double = 0.0
        Dim SalesTot_ As Double = 0.0
        Dim ProfiteTot_ As Double = 0.0


        ' With no rows, every total stays 0 and the placeholders show 0.
        If dt.Rows.Count > 0 Then
            ' Compute sums a column across all rows of the date-wise table to give the range
            ' total.
            QtyTot_ = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            TaxTot_ = Convert.ToDouble(dt.Compute("SUM(TotTax)", ""))
            DisTot_ = Convert.ToDouble(dt.Compute("SUM(TotDisount)", ""))
            TaxbleTot_ = Convert.ToDouble(dt.Compute("SUM(TotTaxbleValue)", ""))
            IGSTTot_ = Convert.ToDouble(dt.Compute("SUM(TotIGST)", ""))
            SGSTTot_ = Convert.ToDouble(dt.Compute("SUM(TotSGST)", ""))
            CGSTTot_ = Convert.ToDouble(dt.Compute("SUM(TotCGST)", ""))
            CESSTot_ = Convert.ToDouble(dt.Compute("SUM(TotCESS)", ""))
            GrandTot_ = Convert.ToDouble(dt.Compute("SUM(TotGrandTot)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            CostTot_ = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            SalesTot_ = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            ProfiteTot_ = Convert.ToDouble(dt.Compute("SUM(Profite)", ""))

        End If

        Insp = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")
        ' Every total except Qty is rounded to two decimals before it is written into the
        ' template.
        Replace("Qty", (IIf(QtyTot_ <> "0", QtyTot_, 0)))
        Replace("TotTax", (IIf(TaxTot_ <> "0", Math.Round(TaxTot_, 2), 0)))
        Replace("TotDisount", (IIf(DisTot_ <> "0", Math.Round(DisTot_, 2), 0)))
        Replace("TotTaxbleValue", (IIf(TaxbleTot_ <> "0", Math.Round(TaxbleTot_, 2), 0)))
        Replace("TotIGST", (IIf(IGSTTot_ <> "0", Math.Round(IGSTTot_, 2), 0)))
        Replace("TotSGST", (IIf(SGSTTot_ <> "0", Math.Round(SGSTTot_, 2), 0)))
        Replace("TotCGST", (IIf(CGSTTot_ <> "0", Math.Round(CGSTTot_, 2), 0)))
        Replace("TotCESS", (IIf(CESSTot_ <> "0", Math.Round(CESSTot_, 2), 0)))
        Replace("TotGrandTot", (IIf(GrandTot_ <> "0", Math.Round(GrandTot_, 2), 0)))
        Replace("Cost", (IIf(TotCost <> "0", Math.Round(TotCost, 2), 0)))
        Replace("TotCost", (IIf(CostTot_ <> "0", Math.Round(CostTot_, 2), 0)))
        Replace("Sales", (IIf(SalesTot_ <> "0", Math.Round(SalesTot_, 2), 0)))
        Replace("Profite", (IIf(ProfiteTot_ <> "0", Math.Round(ProfiteTot_, 2), 0)))
        ' The placeholder receives the requested range as "start To end", not the individual
        ' invoice dates.
        Replace("Invoice Date", (IIf(Insp <> "0", Insp, "")))
        ' The customer name is read from GridView1's colCompanyName column, which the
        ' constructor's SQLExpenses fill supplies.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))

        If Mode = NotifyMode.Email Then
            FinalEMAILSend(PublicMEM)
        End If

        ' The form closes in every mode once the email attempt returns, whether it succeeded or
        ' not.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))


    End Sub


    Private Sub FinalEMAILSend(ByVal MEM As IO.MemoryStream)

        ' Without a network the send stops after a message, and DialogResult is left unset.
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If


        ' A value of "0" or an empty string in the grid's alert email column means there is no
        ' recipient, so nothing is sent.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If

        Try

            Dim from As MailAddress = New MailAddress(_From, _EmailDisplayName)
            ' The recipient is the company's alert email address from the current grid row.
            Dim [to] As MailAddress = New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))

            Using message As MailMessage = New MailMessage(from, [to])

            ' With the copy setting on, the sender's own address is added as a second To
            ' recipient.
            If _SendInvoiceCopyToMe = True Then
                message.To.Add(_From)
            End If

            message.Subject = "Sale Return Date Wise Report: " & _CompayName


            ' The attachment reads the PDF from the stream's current position and is named after
            ' today's date.
            Dim Attachment1 As Net.Mail.Attachment = New Attachment(MEM, DateTime.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            message.Attachments.Add(Attachment1)

            Dim exporter As RichEditMailMessageExporter = New RichEditMailMessageExporter(richcontrol, message)

            ' The export writes the template's content into the message body. It runs on the UI
            ' thread, which owns the rich-text control.
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

            Using smtp As SmtpClient = New SmtpClient(_EmailHost)

            ' The SMTP client connects on port 587 and uses SSL, set just below.
            smtp.Port = 587

            Dim _pw As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_EMAIL_PASSWORD", _EmailPassword)

            smtp.Credentials = New NetworkCredential(_From, _pw)
            smtp.EnableSsl = True

            smtp.Send(message)
            End Using
            End Using

            ' DialogResult OK tells the caller the mail went out, and No marks a failure after the
            ' error has been shown.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))

        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try

    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub

End Class
