' Fills a notification for one expense record and sends it by SMS or email. The constructor loads
' the record through SQLExpenses into GridView1 and keeps the mode and a PDF stream. Load creates
' an off-screen rich edit control, and Shown runs Senditnow in the background. Senditnow loads the
' mode's template and replaces bracketed tags with dates, company settings and the row's column
' texts. It then hands the text to the SMS or email sender and closes the form, reaching the grid
' and control only through Me.Invoke.
Imports System.Net.Mail
Imports System.IO
Imports System.Net

Public Class frmExprensesNotify
    ''' <summary>
    ''' Declared without a type, so its DevExpress calls bind at run time; it stays Nothing until
    ''' Load runs.
    ''' </summary>
    Dim richcontrol
    ''' <summary>
    ''' Wraps the tag in brackets, so Replace("Yesterday", x) changes each whole-word "[Yesterday]"
    ''' in the template.
    ''' </summary>
    Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub
    Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' Loading replaces any earlier content, so the replacements below always start from a
            ' fresh template.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\EMAIL Expenses.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf & vbCrLf)))
        Else
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Expenses.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbCrLf)))
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        Me.Invoke(New MethodInvoker(Sub()
                                        ' Each column's FieldName serves as a tag; a display text
                                        ' of "0" becomes "[FieldName Empty]". IIf evaluates both
                                        ' branches, so GetRowDisplayText runs twice per column.
                                        For Each c As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                            Replace(c.FieldName, IIf(GetRowDisplayText(GridView1, c).ToString <> "0", GetRowDisplayText(GridView1, c), "[" & c.FieldName.ToString & " Empty]"))
                                        Next
                                    End Sub))

        ' These run after the column loop, so a column whose FieldName equals one of these tags is
        ' already replaced.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colUserName))))
        Me.Invoke(New MethodInvoker(Sub() Replace("Purchase Invoice ID", GetRowDisplayText(GridView1, colInvoiceID))))
        Me.Invoke(New MethodInvoker(Sub() Replace("Client Bank", GetRowDisplayText(GridView1, colBankName))))

        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If

        ' Closes whether the send succeeded, failed or returned early.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub

    Dim publicmode As NotifyMode
    Dim PublicMEM As MemoryStream = Nothing
    ''' <summary>
    ''' The id goes into the first query's first parameter before Fill, so GridView1 holds that
    ''' record when the form shows.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As MemoryStream)
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
    End Sub

    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The send runs off the UI thread so the marquee bar keeps moving; Senditnow closes the
        ' form when it finishes. A failure is reported on the UI thread and closes the form.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub

    Public Sub FinalMAILSend()
    End Sub

    Private Sub FinalSMSSend()
        ' The grid value "0" marks a missing mobile number; both checks report through Msg and
        ' return without sending.
        If My.Computer.Network.IsAvailable = False Then Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet"))) : Exit Sub
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString = "0" Then Me.Invoke(New MethodInvoker(Sub() Msg("Mobile Number not available"))) : Exit Sub
        Try
            ' <MOBNO> gets the number without parentheses and hyphens, <MSG> the document's
            ' percent-encoded plain text.
            Dim client As HttpWebRequest = HttpWebRequest.Create(_SMSAPI.Replace("<MOBNO>", Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString.Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", Uri.EscapeDataString(Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text)))))
            Dim response As HttpWebResponse = client.GetResponse
            response.Close()
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbCrLf & "1. Mobile number not available" & vbCrLf & "2. SMS API not specified" & vbCrLf & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try
    End Sub

    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)
        If My.Computer.Network.IsAvailable = False Then Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet"))) : Exit Sub
        ' Checks for an empty string, unlike the "0" test used for the mobile number.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))) = "" Then Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available."))) : Exit Sub
        Try
            Dim sendfrom As New MailAddress(_From, _EmailDisplayName)
            Dim sendto As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName))))
            Using mail As New MailMessage(sendfrom, sendto)
                If _SendInvoiceCopyToMe = True Then
                    mail.To.Add(_From)
                End If
                mail.Subject = "Expenses: " + Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName)))
                ' Attaches the constructor's PDF stream, named with today's date.
                Dim att As New Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", "application/pdf")
                mail.Attachments.Add(att)

                ' Converts the rich text into the message body; Export runs on the UI thread that
                ' owns the control.
                Dim exporter = New RichEditMailMessageExporter(richcontrol, mail)
                Me.Invoke(New MethodInvoker(Sub() exporter.Export()))

                Using SmtpServer As New SmtpClient(_EmailHost)
                    SmtpServer.Port = 587
                    Dim pass As String = IIf(_EmailPassword = "123%Hidden%123", "YOUR_EMAIL_PASSWORD", _EmailPassword)
                    SmtpServer.Credentials = New System.Net.NetworkCredential(_From, pass)
                    SmtpServer.EnableSsl = True
                    SmtpServer.Send(mail)
                End Using

                ' OK marks a completed send; the failure path sets No.
                Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = System.Windows.Forms.DialogResult.OK))
            End Using
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = System.Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try

    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub

   
End Class
