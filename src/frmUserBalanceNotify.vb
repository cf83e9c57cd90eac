' A form that fills a rich-text template with company details, fields from the grid's current row
' and a ledger summary, then sends the result by SMS or by email and closes itself. The
' constructor loads the data source for the given id. Load creates the rich edit control, and
' Shown then starts Senditnow, so Load must run first. Senditnow loads a template, replaces its
' bracketed tags and passes the text to FinalSMSSend or FinalEMAILSend. Every touch of the control
' or the grid goes through Me.Invoke because the sending runs off the UI thread.
Imports System.IO
Imports System.Net.Mail
Imports System.Net
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Public Class frmUserBalanceNotify
    ''' <summary>
    ''' Declared without a type, so it is late bound. It is created in the Load handler and holds
    ''' the template while its tags are replaced and its content is sent.
    ''' </summary>
    Dim richcontrol
    ''' <summary>
    ''' Replaces every whole-word match of the bracketed tag, so Replace("Company Name", x) changes
    ''' "[Company Name]" to x. The work is marshalled to the UI thread.
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)))
    End Sub
    ''' <summary>
    ''' These three fields are set by the constructor and read later by Senditnow.
    ''' </summary>
    Dim publicmode As NotifyMode
    Dim globalid As Integer
    Dim OnlyReceipt As Boolean
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' "Only Receipt" sends the PDF with no mail-merge message.
            If Not OnlyReceipt Then Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\EMAIL Business Balance.rtf")))
            ' When OnlyReceipt skips the template load, only these blank lines are added to
            ' whatever the control already holds.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine + vbNewLine)))
        Else
            Threading.Thread.Sleep(500)
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Business Balance.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine)))
        End If
        ' The date tags use the "dd MMM yyyy" format.
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))

        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)
        Me.Invoke(New MethodInvoker(Sub()
                                        ' Each grid column's FieldName is used as a tag. A display
                                        ' text of "0" counts as empty, so a column "Mobile"
                                        ' showing "0" puts "[Mobile Empty]" into the text.
                                        For Each c As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                            Replace(c.FieldName, IIf(GetRowDisplayText(GridView1, c).ToString <> "0", GetRowDisplayText(GridView1, c), "[" & c.FieldName.ToString & " Empty]"))
                                        Next
                                    End Sub))
        Dim db As New DataClasses1DataContext()
        Dim From As Date = Now
        Dim ToDate As Date = Now
        Dim lastEntry As Business_Balance_Ledger
        ' If any of these queries throws, the catch writes "Unknow" for From and To and leaves
        ' "[Current Balance]" unreplaced.
        Try
            From = (From i In db.Business_Balance_Ledgers Where (i.Company_Code = _CompanyCode) And i.Identy = globalid Select i.Date).Min
            ToDate = (From i In db.Business_Balance_Ledgers Where (i.Company_Code = _CompanyCode) And i.Identy = globalid Select i.Date).Max
            lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = globalid And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()

            If lastEntry IsNot Nothing Then
                ' A negative closing balance is shown without its sign and with "Debit", so -250
                ' becomes "250 Debit". Zero or a positive balance gets "Credit".
                Replace("Current Balance", IIf(lastEntry.Closing_Balance < 0, lastEntry.Closing_Balance.ToString.Replace("-", "") + " Debit", lastEntry.Closing_Balance.ToString + " Credit"))
            Else
                Replace("Current Balance", "Unknown")
            End If
            Replace("From", From.ToString("dd MMM yyyy"))
            Replace("To", ToDate.ToString("dd MMM yyyy"))
        Catch ex As Exception
            Replace("From", "Unknow")
            Replace("To", "Unknow")
        End Try
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colUserName))))
        ' Any mode other than SMS takes the email path.
        If Mode = NotifyMode.SMS Then
            FinalSMSSend()

        Else
            FinalEMAILSend(PublicMEM)
        End If

        ' The form closes after either send path returns, whether the send succeeded or failed.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub
#Region "loadeveryting"
    Dim PublicMEM As IO.MemoryStream = Nothing
    ''' <summary>
    ''' The id filters both SQLExpenses and the ledger queries. MEM is the PDF stream that gets
    ''' attached to the email.
    ''' </summary>
    Public Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As IO.MemoryStream, Optional onlyReceipt As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLExpenses.Queries(0).Parameters(0).Value = id
        globalid = id
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        Me.OnlyReceipt = onlyReceipt
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Sending starts only once the form is shown, which is after Load has created richcontrol.
        SendInBackground(Me, Sub() Senditnow(publicmode))


    End Sub
    Public Sub FinalMAILSend()


    End Sub
    ''' <summary>
    ''' Returns after showing a message when the network is down or the mobile value is "0".
    ''' Otherwise it fills the API template's &lt;MOBNO&gt; with the number stripped of "(", ")" and
    ''' "-", so "(98)765-4321" becomes "987654321". It fills &lt;MSG&gt; with the escaped document
    ''' text and sends the request.
    ''' </summary>
    Private Sub FinalSMSSend()
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Mobile Number not available")))
            Exit Sub
        End If
        Try

            Dim myHttpWebResponse As HttpWebResponse = CType(WebRequest.Create(_SMSAPI.Replace("<MOBNO>", Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString.Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", Uri.EscapeDataString(Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text))))).GetResponse(), HttpWebResponse)
            ' Closed so the connection goes back to the pool; open ones make the third send wait.
            myHttpWebResponse.Close()
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbNewLine & "1. Mobile number not available" & vbNewLine + "2. SMS API not specified" & vbNewLine & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Returns after showing a message when the network is down or the email value is "0". Success
    ''' sets DialogResult to OK and any exception sets it to No. Either way Senditnow then closes
    ''' the form.
    ''' </summary>
    Private Sub FinalEMAILSend(ByVal MEM As IO.MemoryStream)
        If My.Computer.Network.IsAvailable = False Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))).ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If
        Try
            Dim from As MailAddress = New MailAddress(_From, _EmailDisplayName)
            Dim _to As MailAddress = New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName))))
            Using mail As MailMessage = New MailMessage(from, _to)
                ' Optionally adds the sender's own address as a second recipient.
                If _SendInvoiceCopyToMe = True Then
                    mail.To.Add(_From)
                End If

                mail.Subject = "Balance Statement: " + Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName)))
                ' The attachment name uses today's date in "dd MMM yy" form with a ".pdf"
                ' extension.
                Dim att = New Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", "application/pdf")
                mail.Attachments.Add(att)
                ' The exporter turns richcontrol's content into the message body. Export runs on
                ' the UI thread because it reads the control.
                Dim exp As New RichEditMailMessageExporter(richcontrol, mail)
                Me.Invoke(New MethodInvoker(Sub() exp.Export()))
                ' Uses port 587 with SSL enabled and authenticates as the sender address.
                Using client As SmtpClient = New SmtpClient(_EmailHost) With {
                        .Port = 587
                    }
                    Dim _P As String = IIf(_EmailPassword = "123%Hidden%123", "<DEFAULT_SMTP_PASSWORD>", _EmailPassword)
                    client.Credentials = New NetworkCredential(_From, _P)
                    client.EnableSsl = True
                    client.Send(mail)
                End Using
            End Using
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Must exist before Senditnow runs, because every template step dereferences it.
        richcontrol = New RichEditControl()
    End Sub
#End Region
End Class
