' Builds and emails a sales summary for one company over a date range. The constructor stores the
' range, the mode and a PDF stream, and fills the designer data source that feeds GridView1. When
' the form is shown, Senditnow runs on a pool thread. It loads an RTF email template and fills its
' bracketed tags with company details and totals from a grouped SQL query. It then hands the
' document to FinalEMAILSend, which sends the mail with the stream attached as a PDF, and finally
' closes the form. Every touch of richcontrol or the grid goes through Me.Invoke, because the
' controls belong to the UI thread.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.IO
Imports System.Data.SqlClient

Imports System.Linq
Imports System.Threading.Tasks
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmSalesDatewiseReport
    ''' <summary>
    ''' Query results are added to this table on each fill and then totalled with Compute.
    ''' </summary>
    Dim dt As New DataTable
    Dim G_date1 As Date = Now.Date
    Dim G_date2 As Date = Now.Date
    ''' <summary>
    ''' Declared without a type, so members such as Document and LoadDocument are resolved at run
    ''' time. It is created in the Load handler, which runs before Shown starts the sending work.
    ''' </summary>
    Dim richcontrol
    Dim publicmode As NotifyMode
    Dim PublicMEM As MemoryStream = Nothing

    ''' <summary>
    ''' Replaces every "[tag]" in the loaded document with the value, marshalled to the UI thread.
    ''' The brackets make each tag match exactly, so replacing "[Cost]" leaves "[TotCost]"
    ''' untouched.
    ''' </summary>
    Public Sub Replace(tag As String, value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub

    ''' <summary>
    ''' The template is loaded only in Email mode. In other modes the replacements run against
    ''' whatever richcontrol already holds, and the form simply closes at the end.
    ''' </summary>
    Public Sub Senditnow(Mode As NotifyMode)

        If Mode = NotifyMode.Email Then

            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\Email Sales DateWise Report.rtf")))
            ' Adds two blank lines after the template body.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf + vbCrLf)))

        End If


        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)

        Replace("Company Address", _CompanyAddress)

        Dim sSQl As String = ""
        Dim m_ConStr As String = ""

        Dim cnPOS As SqlConnection = New SqlConnection()
        Dim cmd As SqlCommand = New SqlCommand()

        Dim Path As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        m_ConStr = GblConectionString

        cnPOS = New SqlConnection(m_ConStr)

        ' Each branch of the UNION ALL yields one row per invoice date. The first sums sales
        ' figures and sets TotCost to 0. The second sums Quantity times Item.Cost into TotCost and
        ' zeroes everything else. The outer GROUP BY merges the two rows for each date, so Profite
        ' = Sales - TotCost. For example, taxable values of 1000.456 give Sales 1000.46, and 2
        ' units at a cost of 300 give TotCost 600, so Profite is 400.46.
        sSQl = " select 	[Invoice Date],SUM(Qty) AS Qty ,SUM(TotDisount) AS TotDisount" _
& ",SUM(TotTaxbleValue) as TotTaxbleValue,SUM(TotTax) as TotTax" _
& ",SUM(TotIGST) as TotIGST ,SUM(TotSGST) as TotSGST,SUM(TotCGST)as TotCGST ," _
& "SUM(TotCESS) as TotCESS,   SUM(TotGrandTot) as TotGrandTot,SUM(Cost) as Cost,(SUM(TotCost)) As TotCost,SUM(Sales)Sales,SUM(Sales)-SUM(TotCost) as Profite,CompanyName,Alert_Email   " _
& " FROM(SELECT  [Invoice Date],Sum([Sale Invoice Item List].Quantity) AS Qty,Sum([Sale Invoice Item List].[Total Discount]) AS  TotDisount, " _
& "		Sum([Sale Invoice Item List].[Taxable Values]) as TotTaxbleValue, " _
& "		Sum(ISNULL([Sale Invoice Item List].[IGST Amt.],0)+ISNULL([Sale Invoice Item List].[CGST Amt.],0)+ISNULL([Sale Invoice Item List].[SGST Amt.],0)+ISNULL([Sale Invoice Item List].[CESS Amt.],0)) AS TotTax,Sum([Sale Invoice Item List].[IGST Amt.]) AS TotIGST,Sum([Sale Invoice Item List].[SGST Amt.]) AS TotSGST,Sum([Sale Invoice Item List].[CGST Amt.]) AS TotCGST " _
& "		,Sum([Sale Invoice Item List].[CESS Amt.]) AS TotCESS,Sum([Sale Invoice Item List].[Total Amt.]) AS TotGrandTot,Sum(Cost) AS Cost,0 As TotCost, ROUND( SUM([Sale Invoice Item List].[Taxable Values]),2) AS Sales ,Company.CompanyName,Company.Alert_Email " _
& " 	FROM  [dbo].[Sale Invoice] " _
& "	left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List]" _
& " ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id" _
& " left join [Item Group] ON Item.[Group]=[Item Group].id  " _
& " WHERE [Sale Invoice].[Company Code]=@CompanyCode" _
& " and ([Invoice Date] between @Date1 and @Date2) " _
& "	GROUP BY Company.CompanyName,Company.Alert_Email,[Invoice Date] " _
& " union All " _
& "	select  [Invoice Date], 0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot,0 AS Cost,Sum(Cost) AS TotCost ,0 AS Sales ,CompanyName,Alert_Email" _
    & " FROM (SELECT  [Invoice Date],	0 AS Qty,0 AS  TotDisount,0 as TotTaxbleValue,0 AS TotTax,0 AS TotIGST,0 AS TotSGST,0 AS TotCGST,0 AS TotCESS,0 AS TotGrandTot, " _
& "		    isnull([Sale Invoice Item List].Quantity,0) * isnull(Item.Cost,0) AS Cost, 0 AS Sales ,Company.CompanyName,Company.Alert_Email" _
& " FROM  [dbo].[Sale Invoice] " _
& "	left join Company ON [Sale Invoice].[Company Code]=Company.id left join [dbo].[Sale Invoice Item List]" _
& " ON [Sale Invoice].id=[Sale Invoice Item List].[Invoice Code] left join Item ON [Sale Invoice Item List].Item=Item.id" _
& " left join [Item Group] ON Item.[Group]=[Item Group].id  " _
& " WHERE [Sale Invoice].[Company Code]=@CompanyCode" _
& " and ([Invoice Date] between @Date1 and @Date2) " _
& "	) As TblSub GROUP BY [Invoice Date],CompanyName,Alert_Email" _
& " ) AS TblMain " _
& "GROUP BY CompanyName,Alert_Email,[Invoice Date] "

        Try
        cnPOS.Open()
        cmd = New SqlCommand(sSQl, cnPOS)
        cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
        ' The dates are sent as yyyy-MM-dd strings. BETWEEN includes both ends, so a single day is
        ' covered when G_date1 equals G_date2.
        cmd.Parameters.AddWithValue("@Date1", G_date1.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@Date2", G_date2.ToString("yyyy-MM-dd"))

        ' Fill needs only the command's connection. The Finally block then disposes the command
        ' and the connection even if the open or the fill throws.
        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Finally
            cmd.Dispose()
            cnPOS.Dispose()
        End Try
        Dim SubHead As String = ""
        Dim TotQty As Double = 0
        Dim TotTax As Double = 0
        Dim TotDisount As Double = 0
        Dim TotTaxbleValue As Double = 0
        Dim TotIGST As Double = 0
        Dim TotSGST As Double = 0
        Dim TotCGST As Double = 0
        Dim TotCess As Double = 0
        Dim TotGrandTot As Double = 0
        Dim Cost As Double = 0
        Dim TotCost As Double = 0
        Dim Sales As Double = 0
        Dim Profite As Double = 0
        ' Compute sums each column over all the date rows, which gives totals for the whole range.
        ' When no rows come back, every total stays at 0.
        If dt.Rows.Count > 0 Then
            TotQty = Convert.ToDouble(dt.Compute("SUM(Qty)", ""))
            TotTax = Convert.ToDouble(dt.Compute("SUM(TotTax)", ""))
            TotDisount = Convert.ToDouble(dt.Compute("SUM(TotDisount)", ""))
            TotTaxbleValue = Convert.ToDouble(dt.Compute("SUM(TotTaxbleValue)", ""))
            TotIGST = Convert.ToDouble(dt.Compute("SUM(TotIGST)", ""))
            TotSGST = Convert.ToDouble(dt.Compute("SUM(TotSGST)", ""))
            TotCGST = Convert.ToDouble(dt.Compute("SUM(TotCGST)", ""))
            TotCess = Convert.ToDouble(dt.Compute("SUM(TotCESS)", ""))
            TotGrandTot = Convert.ToDouble(dt.Compute("SUM(TotGrandTot)", ""))
            Cost = Convert.ToDouble(dt.Compute("SUM(Cost)", ""))
            TotCost = Convert.ToDouble(dt.Compute("SUM(TotCost)", ""))
            Sales = Convert.ToDouble(dt.Compute("SUM(Sales)", ""))
            Profite = Convert.ToDouble(dt.Compute("SUM(Profite)", ""))

        End If

        ' The range heading is the two dates in yyyy-MM-dd form joined by " To ". It fills the
        ' [Invoice Date] tag below.
        SubHead = G_date1.ToString("yyyy-MM-dd") & " To " & G_date2.ToString("yyyy-MM-dd")

        ' Most totals are rounded to 2 decimals before replacement; quantity is passed unrounded.
        Replace("Qty", IIf(TotQty <> "0", TotQty, 0))
        Replace("TotTax", IIf(TotTax <> "0", Math.Round(TotTax, 2), 0))
        Replace("TotDisount", IIf(TotDisount <> "0", Math.Round(TotDisount, 2), 0))
        Replace("TotTaxbleValue", IIf(TotTaxbleValue <> "0", Math.Round(TotTaxbleValue, 2), 0))
        Replace("TotIGST", IIf(TotIGST <> "0", Math.Round(TotIGST, 2), 0))
        Replace("TotSGST", IIf(TotSGST <> "0", Math.Round(TotSGST, 2), 0))
        Replace("TotCGST", IIf(TotCGST <> "0", Math.Round(TotCGST, 2), 0))
        Replace("TotCESS", IIf(TotCess <> "0", Math.Round(TotCess, 2), 0))
        Replace("TotGrandTot", IIf(TotGrandTot <> "0", Math.Round(TotGrandTot, 2), 0))
        Replace("Cost", IIf(Cost <> "0", Math.Round(Cost, 2), 0))
        Replace("TotCost", IIf(TotCost <> "0", Math.Round(TotCost, 2), 0))
        Replace("Sales", IIf(Sales <> "0", Math.Round(Sales, 2), 0))
        Replace("Profite", IIf(Profite <> "0", Math.Round(Profite, 2), 0))
        Replace("Invoice Date", IIf(SubHead <> "0", SubHead, ""))

        ' Reads from the grid that the constructor filled, so it runs on the UI thread.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colCompanyName))))

        If Mode = NotifyMode.Email Then
            ' PublicMEM is the stream supplied by the caller; it is attached as the PDF.
            FinalEMAILSend(PublicMEM)
        End If


        ' Runs after the send attempt, whatever its outcome. FinalEMAILSend has already set
        ' DialogResult on success or on an exception.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub

    ''' <summary>
    ''' The three query parameters are set by position (id, date1, date2), so their order must match
    ''' the designer query's parameter list. Fill runs here, before the form is shown, so the grid
    ''' rows exist when Senditnow reads them.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        ' This call is required by the designer.
        InitializeComponent()
        ' Inserting connection string from Application settings
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;"

        ' The provider prefix is joined to the connection string from application settings.
        SQLExpenses.Connection.ConnectionString &=
      My.Settings.DrateNex_OfficeConnectionString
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
    ''' Sending runs on a pool thread so the "Sending..." marquee keeps moving while the form is
    ''' open. A failure is reported on the UI thread and closes the form.
    ''' </summary>
    Private Sub frmExprensesNotify_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub
    ''' <summary>
    ''' Each early exit shows a message and leaves DialogResult unchanged; the form is then closed
    ''' by Senditnow.
    ''' </summary>
    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)

        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If


        ' The recipient comes from the Alert_Email column on the grid's row. A value of "0" or an
        ' empty string counts as having no address.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))).ToString() = "0" OrElse Convert.ToString(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email)))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If
        Try


            ' The sender address and display name come from shared settings. The recipient is read
            ' from the grid again on the UI thread.
            Dim fromAddress As MailAddress = New MailAddress(_From, _EmailDisplayName)
            Dim ToAddress As MailAddress = New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colAlert_Email))))

            Using message As MailMessage = New MailMessage(fromAddress, ToAddress)

            ' When enabled, the sender is also added as a recipient, so they get a copy.
            If _SendInvoiceCopyToMe = True Then
                message.To.Add(_From)
            End If
            message.Subject = "Sales Date Wise Report: " & _CompayName



            ' The attachment name is today's date in "dd MMM yy" form plus ".pdf". The stream is
            ' read as given, with no rewind.
            Dim data As Attachment = New Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
            message.Attachments.Add(data)


            ' The exporter turns the filled rich-text document into the message body, so every tag
            ' replacement must already be done.
            Dim exporter As New RichEditMailMessageExporter(richcontrol, message)

            ' Export reads richcontrol, so it is invoked on the UI thread that created the
            ' control.
            Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

            ' Port 587 with EnableSsl set to True.
            Using smtpClient As SmtpClient = New SmtpClient(_EmailHost)
            smtpClient.Port = 587
            Dim password As String
            If _EmailPassword = "123%Hidden%123" Then
                password = "<SMTP_PASSWORD>"
            Else
                password = _EmailPassword
            End If

            ' The sender address is also used as the SMTP user name.
            smtpClient.Credentials = New System.Net.NetworkCredential(_From, password)
            smtpClient.EnableSsl = True
            smtpClient.Send(message)
            End Using
            End Using
            ' OK is set only after Send returns without throwing.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            ' Any failure while building or sending the message sets DialogResult to No and is
            ' shown on the UI thread.
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The control is never added to the form; it is only used to build the email body.
        richcontrol = New RichEditControl()
    End Sub
End Class
